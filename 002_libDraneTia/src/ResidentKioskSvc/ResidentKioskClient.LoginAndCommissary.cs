/*
 * Exposes a remote resident-kiosk service contract through a client proxy that offers most
 * operations in three calling styles: a blocking call through base.Channel, a Begin/End pair that
 * forwards to the channel, and an event-based Async method. The event-based path runs through
 * ClientBase.InvokeAsync. The Async method packs its arguments into an object array, and a private
 * OnBegin method unpacks them by position and calls Begin. A private OnEnd method calls End and
 * wraps the result in a one-element array, and a private On...Completed method turns the
 * base-class completion args into a typed Completed event. Each operation's three delegates are
 * created on first use, cached in instance fields and reused by later calls.
 */
namespace libDraneTia.ResidentKioskSvc {
    using System;
    using System.ServiceModel;
    using System.Threading;



/// <remarks/>
public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk {
    
    /// <remarks/>
    public void Login2Async(string ResidentID, string ResidentPW, System.Guid KioskGUID, string SmartCardNumber, int SmartCardBalance, int CurrentBatteryCharge, string Language, object userState) {
        // The begin, end and completion delegates are built only the first time this method runs
        // on a given client, so repeated Login2 calls reuse the same three delegate objects
        // instead of allocating new ones per call.
        if ((this.onBeginLogin2Delegate == null)) {
            this.onBeginLogin2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginLogin2);
        }
        if ((this.onEndLogin2Delegate == null)) {
            this.onEndLogin2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndLogin2);
        }
        // The completion delegate is a SendOrPostCallback because InvokeAsync posts completion
        // through the synchronization context captured when the call starts, so the Completed
        // handler runs on that context (for example a UI thread) rather than on the I/O thread.
        if ((this.onLogin2CompletedDelegate == null)) {
            this.onLogin2CompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLogin2Completed);
        }
        // The seven arguments are boxed into the array in this exact order, and the begin callback
        // reads them back by index. For example, index 4 holds SmartCardBalance as a boxed int, so
        // reordering entries here without matching the reader would fail at unboxing with an
        // InvalidCastException.
        base.InvokeAsync(this.onBeginLogin2Delegate, new object[] {
                    ResidentID,
                    ResidentPW,
                    KioskGUID,
                    SmartCardNumber,
                    SmartCardBalance,
                    CurrentBatteryCharge,
                    Language}, this.onEndLogin2Delegate, this.onLogin2CompletedDelegate, userState);
    }
    
    /// <summary>
    /// Blocking login that forwards straight to the channel. Any fault or communication exception
    /// from the service propagates to the caller unchanged, and the thread waits until the reply
    /// arrives.
    /// </summary>
    public ResidentLoginResult LoginOld(string ResidentID, string ResidentPW, System.Guid KioskGUID, System.DateTimeOffset LocalTime, string SmartCardNumber, int SmartCardBalance) {
        return base.Channel.LoginOld(ResidentID, ResidentPW, KioskGUID, LocalTime, SmartCardNumber, SmartCardBalance);
    }

    /// <summary>
    /// Starts the asynchronous login on the channel and returns its IAsyncResult. The caller must
    /// later pass that same IAsyncResult to EndLoginOld to get the result or surface any error. It
    /// is hidden from ordinary IntelliSense so the event-based LoginOldAsync is the visible choice.
    /// </summary>
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginLoginOld(string ResidentID, string ResidentPW, System.Guid KioskGUID, System.DateTimeOffset LocalTime, string SmartCardNumber, int SmartCardBalance, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginLoginOld(ResidentID, ResidentPW, KioskGUID, LocalTime, SmartCardNumber, SmartCardBalance, callback, asyncState);
    }
    
    /// <summary>
    /// Completes a call started by BeginLoginOld. Any exception the remote call produced is thrown
    /// here, not in Begin, so callers of the Begin/End pair handle errors at this point.
    /// </summary>
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public ResidentLoginResult EndLoginOld(System.IAsyncResult result) {
        return base.Channel.EndLoginOld(result);
    }
    
    /// <summary>
    /// Invoked by InvokeAsync with the array built in LoginOldAsync. Each cast must match the type
    /// and position used when packing: index 2 is a Guid and index 3 a DateTimeOffset, both unboxed
    /// value types, so a mismatch throws before any request is sent.
    /// </summary>
    private System.IAsyncResult OnBeginLoginOld(object[] inValues, System.AsyncCallback callback, object asyncState) {
        string ResidentID = ((string)(inValues[0]));
        string ResidentPW = ((string)(inValues[1]));
        System.Guid KioskGUID = ((System.Guid)(inValues[2]));
        System.DateTimeOffset LocalTime = ((System.DateTimeOffset)(inValues[3]));
        string SmartCardNumber = ((string)(inValues[4]));
        int SmartCardBalance = ((int)(inValues[5]));
        return this.BeginLoginOld(ResidentID, ResidentPW, KioskGUID, LocalTime, SmartCardNumber, SmartCardBalance, callback, asyncState);
    }
    
    /// <summary>
    /// Called by InvokeAsync once the channel signals completion. The single result goes at index 0
    /// of the returned array, which becomes e.Results and is handed to LoginOldCompletedEventArgs.
    /// If EndLoginOld throws, InvokeAsync records the exception as the completion error instead of
    /// letting it escape.
    /// </summary>
    private object[] OnEndLoginOld(System.IAsyncResult result) {
        ResidentLoginResult retVal = this.EndLoginOld(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Runs on the captured synchronization context. With no subscribers the result is silently
    /// dropped, so a caller using LoginOldAsync must attach to LoginOldCompleted before starting
    /// the call to see the outcome.
    /// </summary>
    private void OnLoginOldCompleted(object state) {
        if ((this.LoginOldCompleted != null)) {
            // The cast holds because InvokeAsync always posts this callback with an
            // InvokeAsyncCompletedEventArgs. Results, Error, Cancelled and UserState are copied
            // into the typed args so handlers can tell a failed call (Error set) from a successful
            // one.
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.LoginOldCompleted(this, new LoginOldCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void LoginOldAsync(string ResidentID, string ResidentPW, System.Guid KioskGUID, System.DateTimeOffset LocalTime, string SmartCardNumber, int SmartCardBalance) {
        // Convenience overload with a null userState, so handlers cannot use UserState to tell
        // concurrent LoginOld calls apart.
        this.LoginOldAsync(ResidentID, ResidentPW, KioskGUID, LocalTime, SmartCardNumber, SmartCardBalance, null);
    }
    
    /// <remarks/>
    public void LoginOldAsync(string ResidentID, string ResidentPW, System.Guid KioskGUID, System.DateTimeOffset LocalTime, string SmartCardNumber, int SmartCardBalance, object userState) {
        // Same lazy caching as the other Async methods. The delegates bind this instance's private
        // OnBegin, OnEnd and Completed methods, so one client instance routes every LoginOldAsync
        // through the same three handlers.
        if ((this.onBeginLoginOldDelegate == null)) {
            this.onBeginLoginOldDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginLoginOld);
        }
        if ((this.onEndLoginOldDelegate == null)) {
            this.onEndLoginOldDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndLoginOld);
        }
        if ((this.onLoginOldCompletedDelegate == null)) {
            this.onLoginOldCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLoginOldCompleted);
        }
        // Six values in fixed order: ResidentID 0, ResidentPW 1, KioskGUID 2, LocalTime 3,
        // SmartCardNumber 4, SmartCardBalance 5, matching the casts in OnBeginLoginOld. userState
        // travels separately and comes back in the completed event args.
        base.InvokeAsync(this.onBeginLoginOldDelegate, new object[] {
                    ResidentID,
                    ResidentPW,
                    KioskGUID,
                    LocalTime,
                    SmartCardNumber,
                    SmartCardBalance}, this.onEndLoginOldDelegate, this.onLoginOldCompletedDelegate, userState);
    }

    /// <summary>
    /// Blocking fetch keyed only by the login ticket Guid; the ticket is presumably obtained from a
    /// login call, and the proxy passes it through without checking it.
    /// </summary>
    public GetCommissaryDataResponse GetCommissaryData(System.Guid Loginticket) {
        return base.Channel.GetCommissaryData(Loginticket);
    }

    /// <summary>
    /// Begin half of the commissary data request; pair it with EndGetCommissaryData using the
    /// returned IAsyncResult.
    /// </summary>
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginGetCommissaryData(System.Guid Loginticket, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginGetCommissaryData(Loginticket, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public GetCommissaryDataResponse EndGetCommissaryData(System.IAsyncResult result) {
        return base.Channel.EndGetCommissaryData(result);
    }
    
    /// <summary>
    /// Only one argument is packed, so the ticket sits at index 0 of the array that
    /// GetCommissaryDataAsync builds.
    /// </summary>
    private System.IAsyncResult OnBeginGetCommissaryData(object[] inValues, System.AsyncCallback callback, object asyncState) {
        System.Guid Loginticket = ((System.Guid)(inValues[0]));
        return this.BeginGetCommissaryData(Loginticket, callback, asyncState);
    }
    
    /// <summary>
    /// Wraps the response as a one-element array, the form InvokeAsync expects from an end
    /// delegate.
    /// </summary>
    private object[] OnEndGetCommissaryData(System.IAsyncResult result) {
        GetCommissaryDataResponse retVal = this.EndGetCommissaryData(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Raises GetCommissaryDataCompleted only when it has handlers. A remote failure arrives as
    /// e.Error on the event rather than as a thrown exception, since the event-based path never
    /// rethrows to the Async caller.
    /// </summary>
    private void OnGetCommissaryDataCompleted(object state) {
        if ((this.GetCommissaryDataCompleted != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.GetCommissaryDataCompleted(this, new GetCommissaryDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void GetCommissaryDataAsync(System.Guid Loginticket) {
        // Forwards with a null userState; the call returns immediately and the result arrives only
        // through the Completed event.
        this.GetCommissaryDataAsync(Loginticket, null);
    }
    
    /// <remarks/>
    public void GetCommissaryDataAsync(System.Guid Loginticket, object userState) {
        // First call creates and stores the three commissary-data delegates; later calls skip all
        // three branches.
        if ((this.onBeginGetCommissaryDataDelegate == null)) {
            this.onBeginGetCommissaryDataDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetCommissaryData);
        }
        if ((this.onEndGetCommissaryDataDelegate == null)) {
            this.onEndGetCommissaryDataDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetCommissaryData);
        }
        if ((this.onGetCommissaryDataCompletedDelegate == null)) {
            this.onGetCommissaryDataCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetCommissaryDataCompleted);
        }
        // The one-element array matches the single read at index 0 in OnBeginGetCommissaryData.
        base.InvokeAsync(this.onBeginGetCommissaryDataDelegate, new object[] {
                    Loginticket}, this.onEndGetCommissaryDataDelegate, this.onGetCommissaryDataCompletedDelegate, userState);
    }

    /// <summary>
    /// Blocking request to add ProductCode with quantity Qty to the order tied to LoginTicket. The
    /// proxy does no range checks, so a zero or negative Qty is sent as given.
    /// </summary>
    public AddItemToOrderResponse AddItemToOrder(System.Guid LoginTicket, int ProductCode, int Qty) {
        return base.Channel.AddItemToOrder(LoginTicket, ProductCode, Qty);
    }

    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginAddItemToOrder(System.Guid LoginTicket, int ProductCode, int Qty, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginAddItemToOrder(LoginTicket, ProductCode, Qty, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public AddItemToOrderResponse EndAddItemToOrder(System.IAsyncResult result) {
        return base.Channel.EndAddItemToOrder(result);
    }
    
    /// <summary>
    /// Unpacks three values packed by AddItemToOrderAsync: LoginTicket at 0, ProductCode at 1, Qty
    /// at 2. ProductCode and Qty are both boxed ints, so swapping them in the packing array would
    /// not fail a cast. The request would go out with the two values exchanged.
    /// </summary>
    private System.IAsyncResult OnBeginAddItemToOrder(object[] inValues, System.AsyncCallback callback, object asyncState) {
        System.Guid LoginTicket = ((System.Guid)(inValues[0]));
        int ProductCode = ((int)(inValues[1]));
        int Qty = ((int)(inValues[2]));
        return this.BeginAddItemToOrder(LoginTicket, ProductCode, Qty, callback, asyncState);
    }
    
    /// <summary>
    /// Result at index 0 feeds AddItemToOrderCompletedEventArgs through e.Results.
    /// </summary>
    private object[] OnEndAddItemToOrder(System.IAsyncResult result) {
        AddItemToOrderResponse retVal = this.EndAddItemToOrder(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Converts the base completion args into the typed AddItemToOrder event args. Without a
    /// subscriber, the outcome of the add, including any error, is discarded.
    /// </summary>
    private void OnAddItemToOrderCompleted(object state) {
        if ((this.AddItemToOrderCompleted != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.AddItemToOrderCompleted(this, new AddItemToOrderCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void AddItemToOrderAsync(System.Guid LoginTicket, int ProductCode, int Qty) {
        // Null userState overload for callers that issue one add at a time or do not need to match
        // completions to requests.
        this.AddItemToOrderAsync(LoginTicket, ProductCode, Qty, null);
    }
    
    /// <remarks/>
    public void AddItemToOrderAsync(System.Guid LoginTicket, int ProductCode, int Qty, object userState) {
        // Lazy creation of the add-item delegates. Because they are cached per instance, every
        // AddItemToOrderAsync call on this client shares the same completion handler and therefore
        // the same Completed event.
        if ((this.onBeginAddItemToOrderDelegate == null)) {
            this.onBeginAddItemToOrderDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginAddItemToOrder);
        }
        if ((this.onEndAddItemToOrderDelegate == null)) {
            this.onEndAddItemToOrderDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndAddItemToOrder);
        }
        if ((this.onAddItemToOrderCompletedDelegate == null)) {
            this.onAddItemToOrderCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnAddItemToOrderCompleted);
        }
        // Argument order here must stay in step with OnBeginAddItemToOrder. For example, calling
        // AddItemToOrderAsync(ticket, 1001, 2) builds {ticket, 1001, 2}, and the reader takes 1001
        // as ProductCode and 2 as Qty.
        base.InvokeAsync(this.onBeginAddItemToOrderDelegate, new object[] {
                    LoginTicket,
                    ProductCode,
                    Qty}, this.onEndAddItemToOrderDelegate, this.onAddItemToOrderCompletedDelegate, userState);
    }

    /// <summary>
    /// Blocking balance lookup by login ticket; returns the same response type as
    /// GetActualBalance2, which is keyed differently.
    /// </summary>
    public GetActualBalanceResponse GetActualBalance(System.Guid LoginTicket) {
        return base.Channel.GetActualBalance(LoginTicket);
    }

    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginGetActualBalance(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginGetActualBalance(LoginTicket, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public GetActualBalanceResponse EndGetActualBalance(System.IAsyncResult result) {
        return base.Channel.EndGetActualBalance(result);
    }
    
    /// <summary>
    /// Reads the ticket from index 0, matching the one-element array built in
    /// GetActualBalanceAsync.
    /// </summary>
    private System.IAsyncResult OnBeginGetActualBalance(object[] inValues, System.AsyncCallback callback, object asyncState) {
        System.Guid LoginTicket = ((System.Guid)(inValues[0]));
        return this.BeginGetActualBalance(LoginTicket, callback, asyncState);
    }
    
    private object[] OnEndGetActualBalance(System.IAsyncResult result) {
        GetActualBalanceResponse retVal = this.EndGetActualBalance(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Raises GetActualBalanceCompleted on the captured context, carrying the response, any error,
    /// the cancel flag and the caller's userState.
    /// </summary>
    private void OnGetActualBalanceCompleted(object state) {
        if ((this.GetActualBalanceCompleted != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.GetActualBalanceCompleted(this, new GetActualBalanceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void GetActualBalanceAsync(System.Guid LoginTicket) {
        this.GetActualBalanceAsync(LoginTicket, null);
    }
    
    /// <remarks/>
    public void GetActualBalanceAsync(System.Guid LoginTicket, object userState) {
        // Delegates for the ticket-based balance call are separate fields from those of
        // GetActualBalance2, so the two calls raise different Completed events even though they
        // return the same response type.
        if ((this.onBeginGetActualBalanceDelegate == null)) {
            this.onBeginGetActualBalanceDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetActualBalance);
        }
        if ((this.onEndGetActualBalanceDelegate == null)) {
            this.onEndGetActualBalanceDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetActualBalance);
        }
        if ((this.onGetActualBalanceCompletedDelegate == null)) {
            this.onGetActualBalanceCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetActualBalanceCompleted);
        }
        // Single ticket value at index 0; userState rides alongside for correlation in the
        // handler.
        base.InvokeAsync(this.onBeginGetActualBalanceDelegate, new object[] {
                    LoginTicket}, this.onEndGetActualBalanceDelegate, this.onGetActualBalanceCompletedDelegate, userState);
    }

    /// <summary>
    /// Balance lookup keyed by a security token string and an EntityID rather than a login ticket;
    /// it returns the same GetActualBalanceResponse type as GetActualBalance.
    /// </summary>
    public GetActualBalanceResponse GetActualBalance2(string SecurityToken, int EntityID) {
        return base.Channel.GetActualBalance2(SecurityToken, EntityID);
    }

    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginGetActualBalance2(string SecurityToken, int EntityID, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginGetActualBalance2(SecurityToken, EntityID, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public GetActualBalanceResponse EndGetActualBalance2(System.IAsyncResult result) {
        return base.Channel.EndGetActualBalance2(result);
    }
    
    /// <summary>
    /// SecurityToken is read from index 0 as a string and EntityID from index 1 as an int. A null
    /// token unboxes without error here and is passed on to the channel as null.
    /// </summary>
    private System.IAsyncResult OnBeginGetActualBalance2(object[] inValues, System.AsyncCallback callback, object asyncState) {
        string SecurityToken = ((string)(inValues[0]));
        int EntityID = ((int)(inValues[1]));
        return this.BeginGetActualBalance2(SecurityToken, EntityID, callback, asyncState);
    }
    
    private object[] OnEndGetActualBalance2(System.IAsyncResult result) {
        GetActualBalanceResponse retVal = this.EndGetActualBalance2(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Turns the completion into GetActualBalance2CompletedEventArgs. Handlers of
    /// GetActualBalanceCompleted are not notified by this path.
    /// </summary>
    private void OnGetActualBalance2Completed(object state) {
        if ((this.GetActualBalance2Completed != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.GetActualBalance2Completed(this, new GetActualBalance2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void GetActualBalance2Async(string SecurityToken, int EntityID) {
        this.GetActualBalance2Async(SecurityToken, EntityID, null);
    }
    
    /// <remarks/>
    public void GetActualBalance2Async(string SecurityToken, int EntityID, object userState) {
        // Lazy setup of the three GetActualBalance2 delegates on first use.
        if ((this.onBeginGetActualBalance2Delegate == null)) {
            this.onBeginGetActualBalance2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetActualBalance2);
        }
        if ((this.onEndGetActualBalance2Delegate == null)) {
            this.onEndGetActualBalance2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetActualBalance2);
        }
        if ((this.onGetActualBalance2CompletedDelegate == null)) {
            this.onGetActualBalance2CompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetActualBalance2Completed);
        }
        // Token then EntityID, matching the index reads in OnBeginGetActualBalance2.
        base.InvokeAsync(this.onBeginGetActualBalance2Delegate, new object[] {
                    SecurityToken,
                    EntityID}, this.onEndGetActualBalance2Delegate, this.onGetActualBalance2CompletedDelegate, userState);
    }

    /// <summary>
    /// Blocking logoff that sends the session id, login ticket and kiosk Guid together; the proxy
    /// does not relate them to one another.
    /// </summary>
    public KioskLogoffResponse Logoff(int SessionID, System.Guid LoginTicket, System.Guid KioskGUID) {
        return base.Channel.Logoff(SessionID, LoginTicket, KioskGUID);
    }

    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginLogoff(int SessionID, System.Guid LoginTicket, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginLogoff(SessionID, LoginTicket, KioskGUID, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public KioskLogoffResponse EndLogoff(System.IAsyncResult result) {
        return base.Channel.EndLogoff(result);
    }
    
    /// <summary>
    /// Index 0 is an int and indexes 1 and 2 are both Guids. LoginTicket and KioskGUID share a
    /// type, so exchanging them in LogoffAsync's array would pass every cast and reach the service
    /// with the wrong roles.
    /// </summary>
    private System.IAsyncResult OnBeginLogoff(object[] inValues, System.AsyncCallback callback, object asyncState) {
        int SessionID = ((int)(inValues[0]));
        System.Guid LoginTicket = ((System.Guid)(inValues[1]));
        System.Guid KioskGUID = ((System.Guid)(inValues[2]));
        return this.BeginLogoff(SessionID, LoginTicket, KioskGUID, callback, asyncState);
    }
    
    private object[] OnEndLogoff(System.IAsyncResult result) {
        KioskLogoffResponse retVal = this.EndLogoff(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Raises LogoffCompleted if anyone is listening; otherwise the logoff result and any error are
    /// lost.
    /// </summary>
    private void OnLogoffCompleted(object state) {
        if ((this.LogoffCompleted != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.LogoffCompleted(this, new LogoffCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void LogoffAsync(int SessionID, System.Guid LoginTicket, System.Guid KioskGUID) {
        this.LogoffAsync(SessionID, LoginTicket, KioskGUID, null);
    }
    
    /// <remarks/>
    public void LogoffAsync(int SessionID, System.Guid LoginTicket, System.Guid KioskGUID, object userState) {
        // Creates the logoff delegates once per client instance and reuses them afterwards.
        if ((this.onBeginLogoffDelegate == null)) {
            this.onBeginLogoffDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginLogoff);
        }
        if ((this.onEndLogoffDelegate == null)) {
            this.onEndLogoffDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndLogoff);
        }
        if ((this.onLogoffCompletedDelegate == null)) {
            this.onLogoffCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnLogoffCompleted);
        }
        // SessionID 0, LoginTicket 1, KioskGUID 2, in the order OnBeginLogoff expects.
        base.InvokeAsync(this.onBeginLogoffDelegate, new object[] {
                    SessionID,
                    LoginTicket,
                    KioskGUID}, this.onEndLogoffDelegate, this.onLogoffCompletedDelegate, userState);
    }

    /// <summary>
    /// Blocking query keyed by resident id and kiosk Guid, needing no login ticket. It can
    /// therefore be called before any login.
    /// </summary>
    public HasPwdResponse HasPWD(string ResidentID, System.Guid KioskGUID) {
        return base.Channel.HasPWD(ResidentID, KioskGUID);
    }

    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginHasPWD(string ResidentID, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginHasPWD(ResidentID, KioskGUID, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public HasPwdResponse EndHasPWD(System.IAsyncResult result) {
        return base.Channel.EndHasPWD(result);
    }
    
    /// <summary>
    /// ResidentID from index 0 as a string, KioskGUID from index 1 as a Guid.
    /// </summary>
    private System.IAsyncResult OnBeginHasPWD(object[] inValues, System.AsyncCallback callback, object asyncState) {
        string ResidentID = ((string)(inValues[0]));
        System.Guid KioskGUID = ((System.Guid)(inValues[1]));
        return this.BeginHasPWD(ResidentID, KioskGUID, callback, asyncState);
    }
    
    private object[] OnEndHasPWD(System.IAsyncResult result) {
        HasPwdResponse retVal = this.EndHasPWD(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Raises HasPWDCompleted with the HasPwdResponse at index 0 of e.Results.
    /// </summary>
    private void OnHasPWDCompleted(object state) {
        if ((this.HasPWDCompleted != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.HasPWDCompleted(this, new HasPWDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void HasPWDAsync(string ResidentID, System.Guid KioskGUID) {
        this.HasPWDAsync(ResidentID, KioskGUID, null);
    }
    
    /// <remarks/>
    public void HasPWDAsync(string ResidentID, System.Guid KioskGUID, object userState) {
        // Lazy creation of the HasPWD delegates, cached for later calls on this client.
        if ((this.onBeginHasPWDDelegate == null)) {
            this.onBeginHasPWDDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginHasPWD);
        }
        if ((this.onEndHasPWDDelegate == null)) {
            this.onEndHasPWDDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndHasPWD);
        }
        if ((this.onHasPWDCompletedDelegate == null)) {
            this.onHasPWDCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnHasPWDCompleted);
        }
        // Two values, ResidentID then KioskGUID, read back in that order by OnBeginHasPWD.
        base.InvokeAsync(this.onBeginHasPWDDelegate, new object[] {
                    ResidentID,
                    KioskGUID}, this.onEndHasPWDDelegate, this.onHasPWDCompletedDelegate, userState);
    }

    /// <summary>
    /// Blocking password change that needs a login ticket plus both old and new passwords. The
    /// proxy sends the strings as given and leaves all checks to the service.
    /// </summary>
    public ChangeResidentPasswordResponse ChangeResidentPassword(System.Guid LoginTicket, string OldPassword, string NewPassword) {
        return base.Channel.ChangeResidentPassword(LoginTicket, OldPassword, NewPassword);
    }

    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginChangeResidentPassword(System.Guid LoginTicket, string OldPassword, string NewPassword, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginChangeResidentPassword(LoginTicket, OldPassword, NewPassword, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public ChangeResidentPasswordResponse EndChangeResidentPassword(System.IAsyncResult result) {
        return base.Channel.EndChangeResidentPassword(result);
    }
    
    /// <summary>
    /// Old and new passwords are both strings at indexes 1 and 2. Swapping them in the packing
    /// array would not fail a cast, so their order must be kept by hand.
    /// </summary>
    private System.IAsyncResult OnBeginChangeResidentPassword(object[] inValues, System.AsyncCallback callback, object asyncState) {
        System.Guid LoginTicket = ((System.Guid)(inValues[0]));
        string OldPassword = ((string)(inValues[1]));
        string NewPassword = ((string)(inValues[2]));
        return this.BeginChangeResidentPassword(LoginTicket, OldPassword, NewPassword, callback, asyncState);
    }
    
    private object[] OnEndChangeResidentPassword(System.IAsyncResult result) {
        ChangeResidentPasswordResponse retVal = this.EndChangeResidentPassword(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Raises ChangeResidentPasswordCompleted; the outcome is visible only through this event on
    /// the event-based path.
    /// </summary>
    private void OnChangeResidentPasswordCompleted(object state) {
        if ((this.ChangeResidentPasswordCompleted != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.ChangeResidentPasswordCompleted(this, new ChangeResidentPasswordCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void ChangeResidentPasswordAsync(System.Guid LoginTicket, string OldPassword, string NewPassword) {
        this.ChangeResidentPasswordAsync(LoginTicket, OldPassword, NewPassword, null);
    }
    
    /// <remarks/>
    public void ChangeResidentPasswordAsync(System.Guid LoginTicket, string OldPassword, string NewPassword, object userState) {
        // First-use creation of the three password-change delegates.
        if ((this.onBeginChangeResidentPasswordDelegate == null)) {
            this.onBeginChangeResidentPasswordDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginChangeResidentPassword);
        }
        if ((this.onEndChangeResidentPasswordDelegate == null)) {
            this.onEndChangeResidentPasswordDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndChangeResidentPassword);
        }
        if ((this.onChangeResidentPasswordCompletedDelegate == null)) {
            this.onChangeResidentPasswordCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnChangeResidentPasswordCompleted);
        }
        // LoginTicket 0, OldPassword 1, NewPassword 2, matching OnBeginChangeResidentPassword.
        base.InvokeAsync(this.onBeginChangeResidentPasswordDelegate, new object[] {
                    LoginTicket,
                    OldPassword,
                    NewPassword}, this.onEndChangeResidentPasswordDelegate, this.onChangeResidentPasswordCompletedDelegate, userState);
    }

    /// <summary>
    /// Creates a password keyed by resident id and kiosk Guid instead of a login ticket, unlike
    /// ChangeResidentPassword.
    /// </summary>
    public CreateResidentPasswordResponse CreateResidentPassword(string ResidentID, System.Guid KioskGUID, string NewPassword) {
        return base.Channel.CreateResidentPassword(ResidentID, KioskGUID, NewPassword);
    }

    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginCreateResidentPassword(string ResidentID, System.Guid KioskGUID, string NewPassword, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginCreateResidentPassword(ResidentID, KioskGUID, NewPassword, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public CreateResidentPasswordResponse EndCreateResidentPassword(System.IAsyncResult result) {
        return base.Channel.EndCreateResidentPassword(result);
    }
    
    /// <summary>
    /// Reads ResidentID, KioskGUID and NewPassword from indexes 0, 1 and 2 in the order
    /// CreateResidentPasswordAsync packs them.
    /// </summary>
    private System.IAsyncResult OnBeginCreateResidentPassword(object[] inValues, System.AsyncCallback callback, object asyncState) {
        string ResidentID = ((string)(inValues[0]));
        System.Guid KioskGUID = ((System.Guid)(inValues[1]));
        string NewPassword = ((string)(inValues[2]));
        return this.BeginCreateResidentPassword(ResidentID, KioskGUID, NewPassword, callback, asyncState);
    }
    
    private object[] OnEndCreateResidentPassword(System.IAsyncResult result) {
        CreateResidentPasswordResponse retVal = this.EndCreateResidentPassword(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Raises CreateResidentPasswordCompleted with results, error, cancel flag and userState from
    /// the base args.
    /// </summary>
    private void OnCreateResidentPasswordCompleted(object state) {
        if ((this.CreateResidentPasswordCompleted != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.CreateResidentPasswordCompleted(this, new CreateResidentPasswordCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void CreateResidentPasswordAsync(string ResidentID, System.Guid KioskGUID, string NewPassword) {
        this.CreateResidentPasswordAsync(ResidentID, KioskGUID, NewPassword, null);
    }
    
    /// <remarks/>
    public void CreateResidentPasswordAsync(string ResidentID, System.Guid KioskGUID, string NewPassword, object userState) {
        // Lazily creates and caches the create-password delegates.
        if ((this.onBeginCreateResidentPasswordDelegate == null)) {
            this.onBeginCreateResidentPasswordDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginCreateResidentPassword);
        }
        if ((this.onEndCreateResidentPasswordDelegate == null)) {
            this.onEndCreateResidentPasswordDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndCreateResidentPassword);
        }
        if ((this.onCreateResidentPasswordCompletedDelegate == null)) {
            this.onCreateResidentPasswordCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCreateResidentPasswordCompleted);
        }
        // ResidentID 0, KioskGUID 1, NewPassword 2, matching the reads in
        // OnBeginCreateResidentPassword.
        base.InvokeAsync(this.onBeginCreateResidentPasswordDelegate, new object[] {
                    ResidentID,
                    KioskGUID,
                    NewPassword}, this.onEndCreateResidentPasswordDelegate, this.onCreateResidentPasswordCompletedDelegate, userState);
    }

    /// <summary>
    /// Blocking subscription status query by login ticket; unlike most calls here, its return type
    /// is named ...Result rather than ...Response.
    /// </summary>
    public GetSubscriptionStatusResult GetSubscriptionStatus(System.Guid LoginTicket) {
        return base.Channel.GetSubscriptionStatus(LoginTicket);
    }

    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginGetSubscriptionStatus(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginGetSubscriptionStatus(LoginTicket, callback, asyncState);
    }
    
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public GetSubscriptionStatusResult EndGetSubscriptionStatus(System.IAsyncResult result) {
        return base.Channel.EndGetSubscriptionStatus(result);
    }
    
    /// <summary>
    /// Ticket from index 0 of the one-element array built by GetSubscriptionStatusAsync.
    /// </summary>
    private System.IAsyncResult OnBeginGetSubscriptionStatus(object[] inValues, System.AsyncCallback callback, object asyncState) {
        System.Guid LoginTicket = ((System.Guid)(inValues[0]));
        return this.BeginGetSubscriptionStatus(LoginTicket, callback, asyncState);
    }
    
    private object[] OnEndGetSubscriptionStatus(System.IAsyncResult result) {
        GetSubscriptionStatusResult retVal = this.EndGetSubscriptionStatus(result);
        return new object[] {
                retVal};
    }
    
    /// <summary>
    /// Raises GetSubscriptionStatusCompleted when subscribed, passing the result at e.Results index
    /// 0.
    /// </summary>
    private void OnGetSubscriptionStatusCompleted(object state) {
        if ((this.GetSubscriptionStatusCompleted != null)) {
            System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
            this.GetSubscriptionStatusCompleted(this, new GetSubscriptionStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
        }
    }
    
    /// <remarks/>
    public void GetSubscriptionStatusAsync(System.Guid LoginTicket) {
        this.GetSubscriptionStatusAsync(LoginTicket, null);
    }
    
    /// <remarks/>
    public void GetSubscriptionStatusAsync(System.Guid LoginTicket, object userState) {
        // Creates the subscription-status delegates once and stores them for reuse.
        if ((this.onBeginGetSubscriptionStatusDelegate == null)) {
            this.onBeginGetSubscriptionStatusDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetSubscriptionStatus);
        }
        if ((this.onEndGetSubscriptionStatusDelegate == null)) {
            this.onEndGetSubscriptionStatusDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetSubscriptionStatus);
        }
        if ((this.onGetSubscriptionStatusCompletedDelegate == null)) {
            this.onGetSubscriptionStatusCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetSubscriptionStatusCompleted);
        }
        // Single-value array; OnBeginGetSubscriptionStatus reads index 0 as a Guid.
        base.InvokeAsync(this.onBeginGetSubscriptionStatusDelegate, new object[] {
                    LoginTicket}, this.onEndGetSubscriptionStatusDelegate, this.onGetSubscriptionStatusCompletedDelegate, userState);
    }

    /// <summary>
    /// Blocking session operation: the login ticket plus an Operation value of type
    /// clSessionOperateSessionOperate are forwarded to the channel as given.
    /// </summary>
    public clSessionOperateSessionResponse SessionOp(System.Guid LoginTicket, clSessionOperateSessionOperate Operation) {
        return base.Channel.SessionOp(LoginTicket, Operation);
    }

    /// <summary>
    /// Begin half of the session operation; pass the returned IAsyncResult to EndSessionOp.
    /// </summary>
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public System.IAsyncResult BeginSessionOp(System.Guid LoginTicket, clSessionOperateSessionOperate Operation, System.AsyncCallback callback, object asyncState) {
        return base.Channel.BeginSessionOp(LoginTicket, Operation, callback, asyncState);
    }
    
    /// <summary>
    /// Completes a BeginSessionOp call and rethrows any exception raised by the remote operation.
    /// </summary>
    [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
    public clSessionOperateSessionResponse EndSessionOp(System.IAsyncResult result) {
        return base.Channel.EndSessionOp(result);
    }
    
    /// <summary>
    /// Unpacks the ticket from index 0 and the operation value from index 1 of the values array,
    /// then starts the channel call.
    /// </summary>
    private System.IAsyncResult OnBeginSessionOp(object[] inValues, System.AsyncCallback callback, object asyncState) {
        System.Guid LoginTicket = ((System.Guid)(inValues[0]));
        // The element at index 1 must be a boxed clSessionOperateSessionOperate, or null if that
        // type is a reference type; any other value makes the cast throw before the request is
        // sent.
        libDraneTia.ResidentKioskSvc.clSessionOperateSessionOperate Operation = ((clSessionOperateSessionOperate)(inValues[1]));
        return this.BeginSessionOp(LoginTicket, Operation, callback, asyncState);
    }
}
}
