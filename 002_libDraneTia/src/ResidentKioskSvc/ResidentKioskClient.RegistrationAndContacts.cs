namespace libDraneTia.ResidentKioskSvc
{

    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<ResidentKiosk>, ResidentKiosk
    {
        private object[] OnEndSessionOp(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.clSessionOperateSessionResponse retVal = this.EndSessionOp(result);
            return new object[] {
                    retVal};
        }

        private void OnSessionOpCompleted(object state)
        {
            if ((this.SessionOpCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.SessionOpCompleted(this, new SessionOpCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void SessionOpAsync(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.clSessionOperateSessionOperate Operation)
        {
            this.SessionOpAsync(LoginTicket, Operation, null);
        }

        public void SessionOpAsync(System.Guid LoginTicket, libDraneTia.ResidentKioskSvc.clSessionOperateSessionOperate Operation, object userState)
        {
            if ((this.onBeginSessionOpDelegate == null))
            {
                this.onBeginSessionOpDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginSessionOp);
            }
            if ((this.onEndSessionOpDelegate == null))
            {
                this.onEndSessionOpDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndSessionOp);
            }
            if ((this.onSessionOpCompletedDelegate == null))
            {
                this.onSessionOpCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSessionOpCompleted);
            }
            base.InvokeAsync(this.onBeginSessionOpDelegate, new object[] {
                        LoginTicket,
                        Operation}, this.onEndSessionOpDelegate, this.onSessionOpCompletedDelegate, userState);
        }

        public IsKioskRegisteredResponse IsKioskRegistered(System.Guid KioskGUID)
        {
            return base.Channel.IsKioskRegistered(KioskGUID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginIsKioskRegistered(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginIsKioskRegistered(KioskGUID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public IsKioskRegisteredResponse EndIsKioskRegistered(System.IAsyncResult result)
        {
            return base.Channel.EndIsKioskRegistered(result);
        }

        private System.IAsyncResult OnBeginIsKioskRegistered(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            return this.BeginIsKioskRegistered(KioskGUID, callback, asyncState);
        }

        private object[] OnEndIsKioskRegistered(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.IsKioskRegisteredResponse retVal = this.EndIsKioskRegistered(result);
            return new object[] {
                    retVal};
        }

        private void OnIsKioskRegisteredCompleted(object state)
        {
            if ((this.IsKioskRegisteredCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.IsKioskRegisteredCompleted(this, new IsKioskRegisteredCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void IsKioskRegisteredAsync(System.Guid KioskGUID)
        {
            this.IsKioskRegisteredAsync(KioskGUID, null);
        }

        public void IsKioskRegisteredAsync(System.Guid KioskGUID, object userState)
        {
            if ((this.onBeginIsKioskRegisteredDelegate == null))
            {
                this.onBeginIsKioskRegisteredDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginIsKioskRegistered);
            }
            if ((this.onEndIsKioskRegisteredDelegate == null))
            {
                this.onEndIsKioskRegisteredDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndIsKioskRegistered);
            }
            if ((this.onIsKioskRegisteredCompletedDelegate == null))
            {
                this.onIsKioskRegisteredCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnIsKioskRegisteredCompleted);
            }
            base.InvokeAsync(this.onBeginIsKioskRegisteredDelegate, new object[] {
                        KioskGUID}, this.onEndIsKioskRegisteredDelegate, this.onIsKioskRegisteredCompletedDelegate, userState);
        }

        public IsKioskRegisteredResponse2 IsKioskRegistered2(System.Guid KioskGUID)
        {
            return base.Channel.IsKioskRegistered2(KioskGUID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginIsKioskRegistered2(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginIsKioskRegistered2(KioskGUID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public IsKioskRegisteredResponse2 EndIsKioskRegistered2(System.IAsyncResult result)
        {
            return base.Channel.EndIsKioskRegistered2(result);
        }

        private System.IAsyncResult OnBeginIsKioskRegistered2(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            return this.BeginIsKioskRegistered2(KioskGUID, callback, asyncState);
        }

        private object[] OnEndIsKioskRegistered2(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.IsKioskRegisteredResponse2 retVal = this.EndIsKioskRegistered2(result);
            return new object[] {
                    retVal};
        }

        private void OnIsKioskRegistered2Completed(object state)
        {
            if ((this.IsKioskRegistered2Completed != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.IsKioskRegistered2Completed(this, new IsKioskRegistered2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void IsKioskRegistered2Async(System.Guid KioskGUID)
        {
            this.IsKioskRegistered2Async(KioskGUID, null);
        }

        public void IsKioskRegistered2Async(System.Guid KioskGUID, object userState)
        {
            if ((this.onBeginIsKioskRegistered2Delegate == null))
            {
                this.onBeginIsKioskRegistered2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginIsKioskRegistered2);
            }
            if ((this.onEndIsKioskRegistered2Delegate == null))
            {
                this.onEndIsKioskRegistered2Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndIsKioskRegistered2);
            }
            if ((this.onIsKioskRegistered2CompletedDelegate == null))
            {
                this.onIsKioskRegistered2CompletedDelegate = new System.Threading.SendOrPostCallback(this.OnIsKioskRegistered2Completed);
            }
            base.InvokeAsync(this.onBeginIsKioskRegistered2Delegate, new object[] {
                        KioskGUID}, this.onEndIsKioskRegistered2Delegate, this.onIsKioskRegistered2CompletedDelegate, userState);
        }

        public IsKioskRegisteredResponse3 IsKioskRegistered3(System.Guid KioskGUID)
        {
            return base.Channel.IsKioskRegistered3(KioskGUID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginIsKioskRegistered3(System.Guid KioskGUID, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginIsKioskRegistered3(KioskGUID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public IsKioskRegisteredResponse3 EndIsKioskRegistered3(System.IAsyncResult result)
        {
            return base.Channel.EndIsKioskRegistered3(result);
        }

        private System.IAsyncResult OnBeginIsKioskRegistered3(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            return this.BeginIsKioskRegistered3(KioskGUID, callback, asyncState);
        }

        private object[] OnEndIsKioskRegistered3(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.IsKioskRegisteredResponse3 retVal = this.EndIsKioskRegistered3(result);
            return new object[] {
                    retVal};
        }

        private void OnIsKioskRegistered3Completed(object state)
        {
            if ((this.IsKioskRegistered3Completed != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.IsKioskRegistered3Completed(this, new IsKioskRegistered3CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void IsKioskRegistered3Async(System.Guid KioskGUID)
        {
            this.IsKioskRegistered3Async(KioskGUID, null);
        }

        public void IsKioskRegistered3Async(System.Guid KioskGUID, object userState)
        {
            if ((this.onBeginIsKioskRegistered3Delegate == null))
            {
                this.onBeginIsKioskRegistered3Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginIsKioskRegistered3);
            }
            if ((this.onEndIsKioskRegistered3Delegate == null))
            {
                this.onEndIsKioskRegistered3Delegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndIsKioskRegistered3);
            }
            if ((this.onIsKioskRegistered3CompletedDelegate == null))
            {
                this.onIsKioskRegistered3CompletedDelegate = new System.Threading.SendOrPostCallback(this.OnIsKioskRegistered3Completed);
            }
            base.InvokeAsync(this.onBeginIsKioskRegistered3Delegate, new object[] {
                        KioskGUID}, this.onEndIsKioskRegistered3Delegate, this.onIsKioskRegistered3CompletedDelegate, userState);
        }

        public RegisterResidentKioskResponse RegisterResidentKiosk(System.Guid KioskGUID, int FacilityID, string Name, System.Collections.Generic.Dictionary<string, object> Settings)
        {
            return base.Channel.RegisterResidentKiosk(KioskGUID, FacilityID, Name, Settings);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginRegisterResidentKiosk(System.Guid KioskGUID, int FacilityID, string Name, System.Collections.Generic.Dictionary<string, object> Settings, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginRegisterResidentKiosk(KioskGUID, FacilityID, Name, Settings, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public RegisterResidentKioskResponse EndRegisterResidentKiosk(System.IAsyncResult result)
        {
            return base.Channel.EndRegisterResidentKiosk(result);
        }

        private System.IAsyncResult OnBeginRegisterResidentKiosk(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid KioskGUID = ((System.Guid)(inValues[0]));
            int FacilityID = ((int)(inValues[1]));
            string Name = ((string)(inValues[2]));
            System.Collections.Generic.Dictionary<string, object> Settings = ((System.Collections.Generic.Dictionary<string, object>)(inValues[3]));
            return this.BeginRegisterResidentKiosk(KioskGUID, FacilityID, Name, Settings, callback, asyncState);
        }

        private object[] OnEndRegisterResidentKiosk(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.RegisterResidentKioskResponse retVal = this.EndRegisterResidentKiosk(result);
            return new object[] {
                    retVal};
        }

        private void OnRegisterResidentKioskCompleted(object state)
        {
            if ((this.RegisterResidentKioskCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.RegisterResidentKioskCompleted(this, new RegisterResidentKioskCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void RegisterResidentKioskAsync(System.Guid KioskGUID, int FacilityID, string Name, System.Collections.Generic.Dictionary<string, object> Settings)
        {
            this.RegisterResidentKioskAsync(KioskGUID, FacilityID, Name, Settings, null);
        }

        public void RegisterResidentKioskAsync(System.Guid KioskGUID, int FacilityID, string Name, System.Collections.Generic.Dictionary<string, object> Settings, object userState)
        {
            if ((this.onBeginRegisterResidentKioskDelegate == null))
            {
                this.onBeginRegisterResidentKioskDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginRegisterResidentKiosk);
            }
            if ((this.onEndRegisterResidentKioskDelegate == null))
            {
                this.onEndRegisterResidentKioskDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndRegisterResidentKiosk);
            }
            if ((this.onRegisterResidentKioskCompletedDelegate == null))
            {
                this.onRegisterResidentKioskCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnRegisterResidentKioskCompleted);
            }
            base.InvokeAsync(this.onBeginRegisterResidentKioskDelegate, new object[] {
                        KioskGUID,
                        FacilityID,
                        Name,
                        Settings}, this.onEndRegisterResidentKioskDelegate, this.onRegisterResidentKioskCompletedDelegate, userState);
        }

        public GetRingingCallsResponse GetRingingCalls(System.Guid KioskGuid, int CalledEntityID)
        {
            return base.Channel.GetRingingCalls(KioskGuid, CalledEntityID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginGetRingingCalls(System.Guid KioskGuid, int CalledEntityID, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginGetRingingCalls(KioskGuid, CalledEntityID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public GetRingingCallsResponse EndGetRingingCalls(System.IAsyncResult result)
        {
            return base.Channel.EndGetRingingCalls(result);
        }

        private System.IAsyncResult OnBeginGetRingingCalls(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid KioskGuid = ((System.Guid)(inValues[0]));
            int CalledEntityID = ((int)(inValues[1]));
            return this.BeginGetRingingCalls(KioskGuid, CalledEntityID, callback, asyncState);
        }

        private object[] OnEndGetRingingCalls(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.GetRingingCallsResponse retVal = this.EndGetRingingCalls(result);
            return new object[] {
                    retVal};
        }

        private void OnGetRingingCallsCompleted(object state)
        {
            if ((this.GetRingingCallsCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.GetRingingCallsCompleted(this, new GetRingingCallsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void GetRingingCallsAsync(System.Guid KioskGuid, int CalledEntityID)
        {
            this.GetRingingCallsAsync(KioskGuid, CalledEntityID, null);
        }

        public void GetRingingCallsAsync(System.Guid KioskGuid, int CalledEntityID, object userState)
        {
            if ((this.onBeginGetRingingCallsDelegate == null))
            {
                this.onBeginGetRingingCallsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginGetRingingCalls);
            }
            if ((this.onEndGetRingingCallsDelegate == null))
            {
                this.onEndGetRingingCallsDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndGetRingingCalls);
            }
            if ((this.onGetRingingCallsCompletedDelegate == null))
            {
                this.onGetRingingCallsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetRingingCallsCompleted);
            }
            base.InvokeAsync(this.onBeginGetRingingCallsDelegate, new object[] {
                        KioskGuid,
                        CalledEntityID}, this.onEndGetRingingCallsDelegate, this.onGetRingingCallsCompletedDelegate, userState);
        }

        public libDraneTia.ResidentKioskSvc.ActivateResidentSubscriptionResult ActivateResidentSubscription(System.Guid LoginTicket)
        {
            return base.Channel.ActivateResidentSubscription(LoginTicket);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginActivateResidentSubscription(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginActivateResidentSubscription(LoginTicket, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.ActivateResidentSubscriptionResult EndActivateResidentSubscription(System.IAsyncResult result)
        {
            return base.Channel.EndActivateResidentSubscription(result);
        }

        private System.IAsyncResult OnBeginActivateResidentSubscription(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginActivateResidentSubscription(LoginTicket, callback, asyncState);
        }

        private object[] OnEndActivateResidentSubscription(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.ActivateResidentSubscriptionResult retVal = this.EndActivateResidentSubscription(result);
            return new object[] {
                    retVal};
        }

        private void OnActivateResidentSubscriptionCompleted(object state)
        {
            if ((this.ActivateResidentSubscriptionCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.ActivateResidentSubscriptionCompleted(this, new ActivateResidentSubscriptionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void ActivateResidentSubscriptionAsync(System.Guid LoginTicket)
        {
            this.ActivateResidentSubscriptionAsync(LoginTicket, null);
        }

        public void ActivateResidentSubscriptionAsync(System.Guid LoginTicket, object userState)
        {
            if ((this.onBeginActivateResidentSubscriptionDelegate == null))
            {
                this.onBeginActivateResidentSubscriptionDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginActivateResidentSubscription);
            }
            if ((this.onEndActivateResidentSubscriptionDelegate == null))
            {
                this.onEndActivateResidentSubscriptionDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndActivateResidentSubscription);
            }
            if ((this.onActivateResidentSubscriptionCompletedDelegate == null))
            {
                this.onActivateResidentSubscriptionCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnActivateResidentSubscriptionCompleted);
            }
            base.InvokeAsync(this.onBeginActivateResidentSubscriptionDelegate, new object[] {
                        LoginTicket}, this.onEndActivateResidentSubscriptionDelegate, this.onActivateResidentSubscriptionCompletedDelegate, userState);
        }

        public CancelSubscriptionResponse CancelSubscription(System.Guid LoginTicket)
        {
            return base.Channel.CancelSubscription(LoginTicket);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginCancelSubscription(System.Guid LoginTicket, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginCancelSubscription(LoginTicket, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public CancelSubscriptionResponse EndCancelSubscription(System.IAsyncResult result)
        {
            return base.Channel.EndCancelSubscription(result);
        }

        private System.IAsyncResult OnBeginCancelSubscription(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            return this.BeginCancelSubscription(LoginTicket, callback, asyncState);
        }

        private object[] OnEndCancelSubscription(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.CancelSubscriptionResponse retVal = this.EndCancelSubscription(result);
            return new object[] {
                    retVal};
        }

        private void OnCancelSubscriptionCompleted(object state)
        {
            if ((this.CancelSubscriptionCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.CancelSubscriptionCompleted(this, new CancelSubscriptionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void CancelSubscriptionAsync(System.Guid LoginTicket)
        {
            this.CancelSubscriptionAsync(LoginTicket, null);
        }

        public void CancelSubscriptionAsync(System.Guid LoginTicket, object userState)
        {
            if ((this.onBeginCancelSubscriptionDelegate == null))
            {
                this.onBeginCancelSubscriptionDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginCancelSubscription);
            }
            if ((this.onEndCancelSubscriptionDelegate == null))
            {
                this.onEndCancelSubscriptionDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndCancelSubscription);
            }
            if ((this.onCancelSubscriptionCompletedDelegate == null))
            {
                this.onCancelSubscriptionCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCancelSubscriptionCompleted);
            }
            base.InvokeAsync(this.onBeginCancelSubscriptionDelegate, new object[] {
                        LoginTicket}, this.onEndCancelSubscriptionDelegate, this.onCancelSubscriptionCompletedDelegate, userState);
        }

        public CheckContactStatusResponse CheckContactStatus(System.Guid LoginTicket, int ContactEntityID)
        {
            return base.Channel.CheckContactStatus(LoginTicket, ContactEntityID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginCheckContactStatus(System.Guid LoginTicket, int ContactEntityID, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginCheckContactStatus(LoginTicket, ContactEntityID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public CheckContactStatusResponse EndCheckContactStatus(System.IAsyncResult result)
        {
            return base.Channel.EndCheckContactStatus(result);
        }

        private System.IAsyncResult OnBeginCheckContactStatus(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            int ContactEntityID = ((int)(inValues[1]));
            return this.BeginCheckContactStatus(LoginTicket, ContactEntityID, callback, asyncState);
        }

        private object[] OnEndCheckContactStatus(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.CheckContactStatusResponse retVal = this.EndCheckContactStatus(result);
            return new object[] {
                    retVal};
        }

        private void OnCheckContactStatusCompleted(object state)
        {
            if ((this.CheckContactStatusCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.CheckContactStatusCompleted(this, new CheckContactStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void CheckContactStatusAsync(System.Guid LoginTicket, int ContactEntityID)
        {
            this.CheckContactStatusAsync(LoginTicket, ContactEntityID, null);
        }

        public void CheckContactStatusAsync(System.Guid LoginTicket, int ContactEntityID, object userState)
        {
            if ((this.onBeginCheckContactStatusDelegate == null))
            {
                this.onBeginCheckContactStatusDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginCheckContactStatus);
            }
            if ((this.onEndCheckContactStatusDelegate == null))
            {
                this.onEndCheckContactStatusDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndCheckContactStatus);
            }
            if ((this.onCheckContactStatusCompletedDelegate == null))
            {
                this.onCheckContactStatusCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCheckContactStatusCompleted);
            }
            base.InvokeAsync(this.onBeginCheckContactStatusDelegate, new object[] {
                        LoginTicket,
                        ContactEntityID}, this.onEndCheckContactStatusDelegate, this.onCheckContactStatusCompletedDelegate, userState);
        }

        public libDraneTia.ResidentKioskSvc.ResidentCreateNewContactResponse ResidentCreateNewContact(System.Guid LoginTicket, string ContactEmail)
        {
            return base.Channel.ResidentCreateNewContact(LoginTicket, ContactEmail);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginResidentCreateNewContact(System.Guid LoginTicket, string ContactEmail, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginResidentCreateNewContact(LoginTicket, ContactEmail, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.ResidentCreateNewContactResponse EndResidentCreateNewContact(System.IAsyncResult result)
        {
            return base.Channel.EndResidentCreateNewContact(result);
        }

        private System.IAsyncResult OnBeginResidentCreateNewContact(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            System.Guid LoginTicket = ((System.Guid)(inValues[0]));
            string ContactEmail = ((string)(inValues[1]));
            return this.BeginResidentCreateNewContact(LoginTicket, ContactEmail, callback, asyncState);
        }

        private object[] OnEndResidentCreateNewContact(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.ResidentCreateNewContactResponse retVal = this.EndResidentCreateNewContact(result);
            return new object[] {
                    retVal};
        }

        private void OnResidentCreateNewContactCompleted(object state)
        {
            if ((this.ResidentCreateNewContactCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.ResidentCreateNewContactCompleted(this, new ResidentCreateNewContactCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void ResidentCreateNewContactAsync(System.Guid LoginTicket, string ContactEmail)
        {
            this.ResidentCreateNewContactAsync(LoginTicket, ContactEmail, null);
        }

        public void ResidentCreateNewContactAsync(System.Guid LoginTicket, string ContactEmail, object userState)
        {
            if ((this.onBeginResidentCreateNewContactDelegate == null))
            {
                this.onBeginResidentCreateNewContactDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.BeginOperationDelegate(this.OnBeginResidentCreateNewContact);
            }
            if ((this.onEndResidentCreateNewContactDelegate == null))
            {
                this.onEndResidentCreateNewContactDelegate = new System.ServiceModel.ClientBase<ResidentKiosk>.EndOperationDelegate(this.OnEndResidentCreateNewContact);
            }
            if ((this.onResidentCreateNewContactCompletedDelegate == null))
            {
                this.onResidentCreateNewContactCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnResidentCreateNewContactCompleted);
            }
            base.InvokeAsync(this.onBeginResidentCreateNewContactDelegate, new object[] {
                        LoginTicket,
                        ContactEmail}, this.onEndResidentCreateNewContactDelegate, this.onResidentCreateNewContactCompletedDelegate, userState);
        }

        public libDraneTia.ResidentKioskSvc.ResidentCreateNewContactResponse ResidentCreateNewContactForGoldPass(string SecurityToken, string ResidentEntityID, string ContactEmail, System.Guid KioskGUID)
        {
            return base.Channel.ResidentCreateNewContactForGoldPass(SecurityToken, ResidentEntityID, ContactEmail, KioskGUID);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public System.IAsyncResult BeginResidentCreateNewContactForGoldPass(string SecurityToken, string ResidentEntityID, string ContactEmail, System.Guid KioskGUID, System.AsyncCallback callback, object asyncState)
        {
            return base.Channel.BeginResidentCreateNewContactForGoldPass(SecurityToken, ResidentEntityID, ContactEmail, KioskGUID, callback, asyncState);
        }

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        public libDraneTia.ResidentKioskSvc.ResidentCreateNewContactResponse EndResidentCreateNewContactForGoldPass(System.IAsyncResult result)
        {
            return base.Channel.EndResidentCreateNewContactForGoldPass(result);
        }

        private System.IAsyncResult OnBeginResidentCreateNewContactForGoldPass(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            string SecurityToken = ((string)(inValues[0]));
            string ResidentEntityID = ((string)(inValues[1]));
            string ContactEmail = ((string)(inValues[2]));
            System.Guid KioskGUID = ((System.Guid)(inValues[3]));
            return this.BeginResidentCreateNewContactForGoldPass(SecurityToken, ResidentEntityID, ContactEmail, KioskGUID, callback, asyncState);
        }

        private object[] OnEndResidentCreateNewContactForGoldPass(System.IAsyncResult result)
        {
            libDraneTia.ResidentKioskSvc.ResidentCreateNewContactResponse retVal = this.EndResidentCreateNewContactForGoldPass(result);
            return new object[] {
                    retVal};
        }

        private void OnResidentCreateNewContactForGoldPassCompleted(object state)
        {
            if ((this.ResidentCreateNewContactForGoldPassCompleted != null))
            {
                System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>.InvokeAsyncCompletedEventArgs)(state));
                this.ResidentCreateNewContactForGoldPassCompleted(this, new ResidentCreateNewContactForGoldPassCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }

        public void ResidentCreateNewContactForGoldPassAsync(string SecurityToken, string ResidentEntityID, string ContactEmail, System.Guid KioskGUID)
        {
            this.ResidentCreateNewContactForGoldPassAsync(SecurityToken, ResidentEntityID, ContactEmail, KioskGUID, null);
        }
    }
}
