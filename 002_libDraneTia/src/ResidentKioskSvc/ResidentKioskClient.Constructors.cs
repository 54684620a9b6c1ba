namespace libDraneTia.ResidentKioskSvc {
    
    
    /// <remarks/>
    public partial class ResidentKioskClient : System.ServiceModel.ClientBase<libDraneTia.ResidentKioskSvc.ResidentKiosk>, libDraneTia.ResidentKioskSvc.ResidentKiosk {
        
        /// <remarks/>
        public ResidentKioskClient() {
        }
        
        /// <remarks/>
        public ResidentKioskClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        /// <remarks/>
        public ResidentKioskClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        /// <remarks/>
        public ResidentKioskClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        /// <remarks/>
        public ResidentKioskClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
    }
}
