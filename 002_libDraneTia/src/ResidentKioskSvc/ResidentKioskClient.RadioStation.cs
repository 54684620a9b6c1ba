namespace libDraneTia.ResidentKioskSvc {
    using System.ServiceModel;
    using System;
    
    
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>, libDraneTia.ResidentKioskSvc.ResidentKiosk {

        /// <summary>
        /// Unpacks the argument array built by SaveBookDataAsync; the indexes must match the order
        /// LoginTicket, Bookname, Value used there.
        /// </summary>
        private System.IAsyncResult OnBeginSaveBookData(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            string Bookname = ((string)(inValues[1]));
            string Value = ((string)(inValues[2]));
            return this.BeginSaveBookData(LoginTicket, Bookname, Value, callback, asyncState);
        }
        
        /// <summary>
        /// Wraps the boolean reply in a one-element array so the completed handler can read it from
        /// Results.
        /// </summary>
        private object[] OnEndSaveBookData(System.IAsyncResult result) {
            bool SaveBookDataResult = this.EndSaveBookData(result);
            return new object[] {
                    SaveBookDataResult};
        }
        
        /// <summary>
        /// Runs through the SendOrPostCallback that InvokeAsync posts, so subscribers are raised on
        /// the context captured when the call started.
        /// </summary>
        private void OnSaveBookDataCompleted(object state) {
            if ((this.SaveBookDataCompleted != null)) {
                // InvokeAsync always passes its own completion arguments as state, so this cast
                // holds for any call started through SaveBookDataAsync.
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                // Error and Cancelled are passed through unchanged, so subscribers must check
                // Error before reading the result.
                this.SaveBookDataCompleted(this, new SaveBookDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void SaveBookDataAsync(System.Guid LoginTicket, string Bookname, string Value) {
            this.SaveBookDataAsync(LoginTicket, Bookname, Value, null);
        }
        
        /// <summary>
        /// The three delegates are created once on first use and reused by every later call on this
        /// client.
        /// </summary>
        public void SaveBookDataAsync(System.Guid LoginTicket, string Bookname, string Value, object userState) {
            if ((this.onBeginSaveBookDataDelegate == null)) {
                this.onBeginSaveBookDataDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSaveBookData);
            }
            if ((this.onEndSaveBookDataDelegate == null)) {
                this.onEndSaveBookDataDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSaveBookData);
            }
            if ((this.onSaveBookDataCompletedDelegate == null)) {
                this.onSaveBookDataCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSaveBookDataCompleted);
            }
            // The array order here is the contract that OnBeginSaveBookData reads back by index.
            base.InvokeAsync(this.onBeginSaveBookDataDelegate, new object[] {
                        LoginTicket,
                        Bookname,
                        Value}, this.onEndSaveBookDataDelegate, this.onSaveBookDataCompletedDelegate, userState);
        }
        
        public bool SaveRadioStation(System.Guid LoginTicket, string StationName) {
            return base.Channel.SaveRadioStation(LoginTicket, StationName);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginSaveRadioStation(System.Guid LoginTicket, string StationName, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSaveRadioStation(LoginTicket, StationName, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public bool EndSaveRadioStation(System.IAsyncResult result) {
            return base.Channel.EndSaveRadioStation(result);
        }
        
        /// <summary>
        /// Index 0 holds the ticket and index 1 the station name, matching the array built in
        /// SaveRadioStationAsync.
        /// </summary>
        private System.IAsyncResult OnBeginSaveRadioStation(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            string StationName = ((string)(inValues[1]));
            return this.BeginSaveRadioStation(LoginTicket, StationName, callback, asyncState);
        }
        
        /// <summary>
        /// The single boolean reply becomes Results[0] for SaveRadioStationCompletedEventArgs.
        /// </summary>
        private object[] OnEndSaveRadioStation(System.IAsyncResult result) {
            bool SaveRadioStationResult = this.EndSaveRadioStation(result);
            return new object[] {
                    SaveRadioStationResult};
        }
        
        /// <summary>
        /// Raised only when a handler is attached; with no subscribers the reply is dropped.
        /// </summary>
        private void OnSaveRadioStationCompleted(object state) {
            if ((this.SaveRadioStationCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.SaveRadioStationCompleted(this, new SaveRadioStationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void SaveRadioStationAsync(System.Guid LoginTicket, string StationName) {
            this.SaveRadioStationAsync(LoginTicket, StationName, null);
        }
        
        /// <summary>
        /// Delegates are cached in fields so repeated calls do not allocate new ones.
        /// </summary>
        public void SaveRadioStationAsync(System.Guid LoginTicket, string StationName, object userState) {
            if ((this.onBeginSaveRadioStationDelegate == null)) {
                this.onBeginSaveRadioStationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSaveRadioStation);
            }
            if ((this.onEndSaveRadioStationDelegate == null)) {
                this.onEndSaveRadioStationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSaveRadioStation);
            }
            if ((this.onSaveRadioStationCompletedDelegate == null)) {
                this.onSaveRadioStationCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSaveRadioStationCompleted);
            }
            base.InvokeAsync(this.onBeginSaveRadioStationDelegate, new object[] {
                        LoginTicket,
                        StationName}, this.onEndSaveRadioStationDelegate, this.onSaveRadioStationCompletedDelegate, userState);
        }
        
        public string GetRadioStation(System.Guid LoginTicket) {
            return base.Channel.GetRadioStation(LoginTicket);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetRadioStation(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetRadioStation(LoginTicket, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public string EndGetRadioStation(System.IAsyncResult result) {
            return base.Channel.EndGetRadioStation(result);
        }
        
        /// <summary>
        /// Only the ticket is passed, so the array has exactly one element.
        /// </summary>
        private System.IAsyncResult OnBeginGetRadioStation(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginGetRadioStation(LoginTicket, callback, asyncState);
        }
        
        /// <summary>
        /// A null station name from the service passes through as a null entry in Results.
        /// </summary>
        private object[] OnEndGetRadioStation(System.IAsyncResult result) {
            string GetRadioStationResult = this.EndGetRadioStation(result);
            return new object[] {
                    GetRadioStationResult};
        }
        
        /// <summary>
        /// The returned name reaches subscribers through GetRadioStationCompletedEventArgs built
        /// from Results.
        /// </summary>
        private void OnGetRadioStationCompleted(object state) {
            if ((this.GetRadioStationCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetRadioStationCompleted(this, new GetRadioStationCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetRadioStationAsync(System.Guid LoginTicket) {
            this.GetRadioStationAsync(LoginTicket, null);
        }
        
        /// <summary>
        /// Same lazy delegate caching as the other async operations on this client.
        /// </summary>
        public void GetRadioStationAsync(System.Guid LoginTicket, object userState) {
            if ((this.onBeginGetRadioStationDelegate == null)) {
                this.onBeginGetRadioStationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetRadioStation);
            }
            if ((this.onEndGetRadioStationDelegate == null)) {
                this.onEndGetRadioStationDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetRadioStation);
            }
            if ((this.onGetRadioStationCompletedDelegate == null)) {
                this.onGetRadioStationCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetRadioStationCompleted);
            }
            base.InvokeAsync(this.onBeginGetRadioStationDelegate, new object[] {
                        LoginTicket}, this.onEndGetRadioStationDelegate, this.onGetRadioStationCompletedDelegate, userState);
        }
        
        public void StoreSessionDetailCookieData(System.Guid LoginTicket, SessionDetailCookieData[] Cookies) {
            base.Channel.StoreSessionDetailCookieData(LoginTicket, Cookies);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginStoreSessionDetailCookieData(System.Guid LoginTicket, SessionDetailCookieData[] Cookies, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginStoreSessionDetailCookieData(LoginTicket, Cookies, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public void EndStoreSessionDetailCookieData(System.IAsyncResult result) {
            base.Channel.EndStoreSessionDetailCookieData(result);
        }
        
        /// <summary>
        /// Index 1 must hold the cookie array placed there by StoreSessionDetailCookieDataAsync.
        /// </summary>
        private System.IAsyncResult OnBeginStoreSessionDetailCookieData(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            SessionDetailCookieData[] Cookies = ((SessionDetailCookieData[])(inValues[1]));
            return this.BeginStoreSessionDetailCookieData(LoginTicket, Cookies, callback, asyncState);
        }
        
        /// <summary>
        /// The operation has no return value, so null is returned and there is no Results to read.
        /// </summary>
        private object[] OnEndStoreSessionDetailCookieData(System.IAsyncResult result) {
            this.EndStoreSessionDetailCookieData(result);
            return null;
        }
        
        /// <summary>
        /// Plain AsyncCompletedEventArgs is used because there is no result to expose, only error,
        /// cancellation and user state.
        /// </summary>
        private void OnStoreSessionDetailCookieDataCompleted(object state) {
            if ((this.StoreSessionDetailCookieDataCompleted != null)) {
                System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.StoreSessionDetailCookieDataCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void StoreSessionDetailCookieDataAsync(System.Guid LoginTicket, SessionDetailCookieData[] Cookies) {
            this.StoreSessionDetailCookieDataAsync(LoginTicket, Cookies, null);
        }
        
        /// <summary>
        /// Same lazy delegate caching as the other async operations; the cookie array is passed
        /// through as given.
        /// </summary>
        public void StoreSessionDetailCookieDataAsync(System.Guid LoginTicket, SessionDetailCookieData[] Cookies, object userState) {
            if ((this.onBeginStoreSessionDetailCookieDataDelegate == null)) {
                this.onBeginStoreSessionDetailCookieDataDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginStoreSessionDetailCookieData);
            }
            if ((this.onEndStoreSessionDetailCookieDataDelegate == null)) {
                this.onEndStoreSessionDetailCookieDataDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndStoreSessionDetailCookieData);
            }
            if ((this.onStoreSessionDetailCookieDataCompletedDelegate == null)) {
                this.onStoreSessionDetailCookieDataCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnStoreSessionDetailCookieDataCompleted);
            }
            base.InvokeAsync(this.onBeginStoreSessionDetailCookieDataDelegate, new object[] {
                        LoginTicket,
                        Cookies}, this.onEndStoreSessionDetailCookieDataDelegate, this.onStoreSessionDetailCookieDataCompletedDelegate, userState);
        }
    }
}
