using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Net;
using System.ServiceModel;
using System.ServiceModel.Channels;
namespace ProjectManagement.SREmployee {
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class EmployeeServiceClient : System.ServiceModel.ClientBase<EmployeeService>, EmployeeService {
        
        private System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate onBeginDoWorkDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate onEndDoWorkDelegate;
        
        private System.Threading.SendOrPostCallback onDoWorkCompletedDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate onBeginGetEmployeesDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate onEndGetEmployeesDelegate;
        
        private System.Threading.SendOrPostCallback onGetEmployeesCompletedDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate onBeginGetProjectGanttviewEmployeesDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate onEndGetProjectGanttviewEmployeesDelegate;
        
        private System.Threading.SendOrPostCallback onGetProjectGanttviewEmployeesCompletedDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate onBeginAddAccountProjectTaskEmployeeDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate onEndAddAccountProjectTaskEmployeeDelegate;
        
        private System.Threading.SendOrPostCallback onAddAccountProjectTaskEmployeeCompletedDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate onBeginDeleteAccountProjectTaskEmployeeDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate onEndDeleteAccountProjectTaskEmployeeDelegate;
        
        private System.Threading.SendOrPostCallback onDeleteAccountProjectTaskEmployeeCompletedDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate onBeginOpenDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate onEndOpenDelegate;
        
        private System.Threading.SendOrPostCallback onOpenCompletedDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate onBeginCloseDelegate;
        
        private System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate onEndCloseDelegate;
        
        private System.Threading.SendOrPostCallback onCloseCompletedDelegate;
        
        public EmployeeServiceClient() {
        }
        
        public EmployeeServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public EmployeeServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public EmployeeServiceClient(string endpointConfigurationName, EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public EmployeeServiceClient(Binding binding, EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        public System.Net.CookieContainer CookieContainer {
            get {
                System.ServiceModel.Channels.IHttpCookieContainerManager httpCookieContainerManager = this.InnerChannel.GetProperty<System.ServiceModel.Channels.IHttpCookieContainerManager>();
                if ((httpCookieContainerManager != null)) {
                    return httpCookieContainerManager.CookieContainer;
                }
                else {
                    return null;
                }
            }
            set {
                System.ServiceModel.Channels.IHttpCookieContainerManager httpCookieContainerManager = this.InnerChannel.GetProperty<System.ServiceModel.Channels.IHttpCookieContainerManager>();
                if ((httpCookieContainerManager != null)) {
                    httpCookieContainerManager.CookieContainer = value;
                }
                else {
                    throw new System.InvalidOperationException("Unable to set the CookieContainer. Please make sure the binding contains an" +
                            " HttpCookieContainerBindingElement.");
                }
            }
        }
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> DoWorkCompleted;
        
        public event System.EventHandler<GetEmployeesCompletedEventArgs> GetEmployeesCompleted;
        
        public event System.EventHandler<GetProjectGanttviewEmployeesCompletedEventArgs> GetProjectGanttviewEmployeesCompleted;
        
        public event System.EventHandler<AddAccountProjectTaskEmployeeCompletedEventArgs> AddAccountProjectTaskEmployeeCompleted;
        
        public event System.EventHandler<DeleteAccountProjectTaskEmployeeCompletedEventArgs> DeleteAccountProjectTaskEmployeeCompleted;
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> OpenCompleted;
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> CloseCompleted;
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult ProjectManagement.SREmployee.EmployeeService.BeginDoWork(System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginDoWork(callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        void ProjectManagement.SREmployee.EmployeeService.EndDoWork(System.IAsyncResult result) {
            base.Channel.EndDoWork(result);
        }
        
        private System.IAsyncResult OnBeginDoWork(object[] inValues, System.AsyncCallback callback, object asyncState) {
            return ((EmployeeService )(this)).BeginDoWork(callback, asyncState);
        }
        
        private object[] OnEndDoWork(System.IAsyncResult result) {
            ((EmployeeService )(this)).EndDoWork(result);
            return null;
        }
        
        private void OnDoWorkCompleted(object state) {
            if ((this.DoWorkCompleted != null)) {
                System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs)(state));
                this.DoWorkCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void DoWorkAsync() {
            this.DoWorkAsync(null);
        }
        
        public void DoWorkAsync(object userState) {
            if ((this.onBeginDoWorkDelegate == null)) {
                this.onBeginDoWorkDelegate = new System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate(this.OnBeginDoWork);
            }
            if ((this.onEndDoWorkDelegate == null)) {
                this.onEndDoWorkDelegate = new System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate(this.OnEndDoWork);
            }
            if ((this.onDoWorkCompletedDelegate == null)) {
                this.onDoWorkCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnDoWorkCompleted);
            }
            base.InvokeAsync(this.onBeginDoWorkDelegate, null, this.onEndDoWorkDelegate, this.onDoWorkCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult ProjectManagement.SREmployee.EmployeeService.BeginGetEmployees(int AccountProjectId, int AccountProjectTaskId, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetEmployees(AccountProjectId, AccountProjectTaskId, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Collections.Generic.List<ProjectTaskEmployee> ProjectManagement.SREmployee.EmployeeService.EndGetEmployees(System.IAsyncResult result) {
            return base.Channel.EndGetEmployees(result);
        }
        
        private System.IAsyncResult OnBeginGetEmployees(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int AccountProjectId = ((int)(inValues[0]));
            int AccountProjectTaskId = ((int)(inValues[1]));
            return ((EmployeeService )(this)).BeginGetEmployees(AccountProjectId, AccountProjectTaskId, callback, asyncState);
        }
        
        private object[] OnEndGetEmployees(System.IAsyncResult result) {
            System.Collections.Generic.List<ProjectTaskEmployee> retVal = ((EmployeeService )(this)).EndGetEmployees(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetEmployeesCompleted(object state) {
            if ((this.GetEmployeesCompleted != null)) {
                System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs)(state));
                this.GetEmployeesCompleted(this, new GetEmployeesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetEmployeesAsync(int AccountProjectId, int AccountProjectTaskId) {
            this.GetEmployeesAsync(AccountProjectId, AccountProjectTaskId, null);
        }
        
        public void GetEmployeesAsync(int AccountProjectId, int AccountProjectTaskId, object userState) {
            if ((this.onBeginGetEmployeesDelegate == null)) {
                this.onBeginGetEmployeesDelegate = new System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate(this.OnBeginGetEmployees);
            }
            if ((this.onEndGetEmployeesDelegate == null)) {
                this.onEndGetEmployeesDelegate = new System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate(this.OnEndGetEmployees);
            }
            if ((this.onGetEmployeesCompletedDelegate == null)) {
                this.onGetEmployeesCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetEmployeesCompleted);
            }
            base.InvokeAsync(this.onBeginGetEmployeesDelegate, new object[] {
                        AccountProjectId,
                        AccountProjectTaskId}, this.onEndGetEmployeesDelegate, this.onGetEmployeesCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult ProjectManagement.SREmployee.EmployeeService.BeginGetProjectGanttviewEmployees(int AccountProjectTaskId, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetProjectGanttviewEmployees(AccountProjectTaskId, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Collections.Generic.List<ProjectTaskEmployee> ProjectManagement.SREmployee.EmployeeService.EndGetProjectGanttviewEmployees(System.IAsyncResult result) {
            return base.Channel.EndGetProjectGanttviewEmployees(result);
        }
        
        private System.IAsyncResult OnBeginGetProjectGanttviewEmployees(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int AccountProjectTaskId = ((int)(inValues[0]));
            return ((EmployeeService )(this)).BeginGetProjectGanttviewEmployees(AccountProjectTaskId, callback, asyncState);
        }
        
        private object[] OnEndGetProjectGanttviewEmployees(System.IAsyncResult result) {
            System.Collections.Generic.List<ProjectTaskEmployee> retVal = ((EmployeeService )(this)).EndGetProjectGanttviewEmployees(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetProjectGanttviewEmployeesCompleted(object state) {
            if ((this.GetProjectGanttviewEmployeesCompleted != null)) {
                System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs)(state));
                this.GetProjectGanttviewEmployeesCompleted(this, new GetProjectGanttviewEmployeesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetProjectGanttviewEmployeesAsync(int AccountProjectTaskId) {
            this.GetProjectGanttviewEmployeesAsync(AccountProjectTaskId, null);
        }
        
        public void GetProjectGanttviewEmployeesAsync(int AccountProjectTaskId, object userState) {
            if ((this.onBeginGetProjectGanttviewEmployeesDelegate == null)) {
                this.onBeginGetProjectGanttviewEmployeesDelegate = new System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate(this.OnBeginGetProjectGanttviewEmployees);
            }
            if ((this.onEndGetProjectGanttviewEmployeesDelegate == null)) {
                this.onEndGetProjectGanttviewEmployeesDelegate = new System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate(this.OnEndGetProjectGanttviewEmployees);
            }
            if ((this.onGetProjectGanttviewEmployeesCompletedDelegate == null)) {
                this.onGetProjectGanttviewEmployeesCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetProjectGanttviewEmployeesCompleted);
            }
            base.InvokeAsync(this.onBeginGetProjectGanttviewEmployeesDelegate, new object[] {
                        AccountProjectTaskId}, this.onEndGetProjectGanttviewEmployeesDelegate, this.onGetProjectGanttviewEmployeesCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult ProjectManagement.SREmployee.EmployeeService.BeginAddAccountProjectTaskEmployee(int AccountProjectId, int AccountProjectTaskId, int AccountEmployeeId, decimal AllocationUnits, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginAddAccountProjectTaskEmployee(AccountProjectId, AccountProjectTaskId, AccountEmployeeId, AllocationUnits, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        bool ProjectManagement.SREmployee.EmployeeService.EndAddAccountProjectTaskEmployee(System.IAsyncResult result) {
            return base.Channel.EndAddAccountProjectTaskEmployee(result);
        }
        
        private System.IAsyncResult OnBeginAddAccountProjectTaskEmployee(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int AccountProjectId = ((int)(inValues[0]));
            int AccountProjectTaskId = ((int)(inValues[1]));
            int AccountEmployeeId = ((int)(inValues[2]));
            decimal AllocationUnits = ((decimal)(inValues[3]));
            return ((EmployeeService )(this)).BeginAddAccountProjectTaskEmployee(AccountProjectId, AccountProjectTaskId, AccountEmployeeId, AllocationUnits, callback, asyncState);
        }
        
        private object[] OnEndAddAccountProjectTaskEmployee(System.IAsyncResult result) {
            bool retVal = ((EmployeeService )(this)).EndAddAccountProjectTaskEmployee(result);
            return new object[] {
                    retVal};
        }
        
        private void OnAddAccountProjectTaskEmployeeCompleted(object state) {
            if ((this.AddAccountProjectTaskEmployeeCompleted != null)) {
                System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs)(state));
                this.AddAccountProjectTaskEmployeeCompleted(this, new AddAccountProjectTaskEmployeeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void AddAccountProjectTaskEmployeeAsync(int AccountProjectId, int AccountProjectTaskId, int AccountEmployeeId, decimal AllocationUnits) {
            this.AddAccountProjectTaskEmployeeAsync(AccountProjectId, AccountProjectTaskId, AccountEmployeeId, AllocationUnits, null);
        }
        
        public void AddAccountProjectTaskEmployeeAsync(int AccountProjectId, int AccountProjectTaskId, int AccountEmployeeId, decimal AllocationUnits, object userState) {
            if ((this.onBeginAddAccountProjectTaskEmployeeDelegate == null)) {
                this.onBeginAddAccountProjectTaskEmployeeDelegate = new System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate(this.OnBeginAddAccountProjectTaskEmployee);
            }
            if ((this.onEndAddAccountProjectTaskEmployeeDelegate == null)) {
                this.onEndAddAccountProjectTaskEmployeeDelegate = new System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate(this.OnEndAddAccountProjectTaskEmployee);
            }
            if ((this.onAddAccountProjectTaskEmployeeCompletedDelegate == null)) {
                this.onAddAccountProjectTaskEmployeeCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnAddAccountProjectTaskEmployeeCompleted);
            }
            base.InvokeAsync(this.onBeginAddAccountProjectTaskEmployeeDelegate, new object[] {
                        AccountProjectId,
                        AccountProjectTaskId,
                        AccountEmployeeId,
                        AllocationUnits}, this.onEndAddAccountProjectTaskEmployeeDelegate, this.onAddAccountProjectTaskEmployeeCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult ProjectManagement.SREmployee.EmployeeService.BeginDeleteAccountProjectTaskEmployee(int AccountProjectTaskId, int AccountEmployeeId, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginDeleteAccountProjectTaskEmployee(AccountProjectTaskId, AccountEmployeeId, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        object ProjectManagement.SREmployee.EmployeeService.EndDeleteAccountProjectTaskEmployee(System.IAsyncResult result) {
            return base.Channel.EndDeleteAccountProjectTaskEmployee(result);
        }
        
        private System.IAsyncResult OnBeginDeleteAccountProjectTaskEmployee(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int AccountProjectTaskId = ((int)(inValues[0]));
            int AccountEmployeeId = ((int)(inValues[1]));
            return ((EmployeeService )(this)).BeginDeleteAccountProjectTaskEmployee(AccountProjectTaskId, AccountEmployeeId, callback, asyncState);
        }
        
        private object[] OnEndDeleteAccountProjectTaskEmployee(System.IAsyncResult result) {
            object retVal = ((EmployeeService )(this)).EndDeleteAccountProjectTaskEmployee(result);
            return new object[] {
                    retVal};
        }
        
        private void OnDeleteAccountProjectTaskEmployeeCompleted(object state) {
            if ((this.DeleteAccountProjectTaskEmployeeCompleted != null)) {
                System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs)(state));
                this.DeleteAccountProjectTaskEmployeeCompleted(this, new DeleteAccountProjectTaskEmployeeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void DeleteAccountProjectTaskEmployeeAsync(int AccountProjectTaskId, int AccountEmployeeId) {
            this.DeleteAccountProjectTaskEmployeeAsync(AccountProjectTaskId, AccountEmployeeId, null);
        }
        
        public void DeleteAccountProjectTaskEmployeeAsync(int AccountProjectTaskId, int AccountEmployeeId, object userState) {
            if ((this.onBeginDeleteAccountProjectTaskEmployeeDelegate == null)) {
                this.onBeginDeleteAccountProjectTaskEmployeeDelegate = new System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate(this.OnBeginDeleteAccountProjectTaskEmployee);
            }
            if ((this.onEndDeleteAccountProjectTaskEmployeeDelegate == null)) {
                this.onEndDeleteAccountProjectTaskEmployeeDelegate = new System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate(this.OnEndDeleteAccountProjectTaskEmployee);
            }
            if ((this.onDeleteAccountProjectTaskEmployeeCompletedDelegate == null)) {
                this.onDeleteAccountProjectTaskEmployeeCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnDeleteAccountProjectTaskEmployeeCompleted);
            }
            base.InvokeAsync(this.onBeginDeleteAccountProjectTaskEmployeeDelegate, new object[] {
                        AccountProjectTaskId,
                        AccountEmployeeId}, this.onEndDeleteAccountProjectTaskEmployeeDelegate, this.onDeleteAccountProjectTaskEmployeeCompletedDelegate, userState);
        }
        
        private System.IAsyncResult OnBeginOpen(object[] inValues, System.AsyncCallback callback, object asyncState) {
            return ((System.ServiceModel.ICommunicationObject )(this)).BeginOpen(callback, asyncState);
        }
        
        private object[] OnEndOpen(System.IAsyncResult result) {
            ((System.ServiceModel.ICommunicationObject )(this)).EndOpen(result);
            return null;
        }
        
        private void OnOpenCompleted(object state) {
            if ((this.OpenCompleted != null)) {
                System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs)(state));
                this.OpenCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void OpenAsync() {
            this.OpenAsync(null);
        }
        
        public void OpenAsync(object userState) {
            if ((this.onBeginOpenDelegate == null)) {
                this.onBeginOpenDelegate = new System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate(this.OnBeginOpen);
            }
            if ((this.onEndOpenDelegate == null)) {
                this.onEndOpenDelegate = new System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate(this.OnEndOpen);
            }
            if ((this.onOpenCompletedDelegate == null)) {
                this.onOpenCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnOpenCompleted);
            }
            base.InvokeAsync(this.onBeginOpenDelegate, null, this.onEndOpenDelegate, this.onOpenCompletedDelegate, userState);
        }
        
        private System.IAsyncResult OnBeginClose(object[] inValues, System.AsyncCallback callback, object asyncState) {
            return ((System.ServiceModel.ICommunicationObject )(this)).BeginClose(callback, asyncState);
        }
        
        private object[] OnEndClose(System.IAsyncResult result) {
            ((System.ServiceModel.ICommunicationObject )(this)).EndClose(result);
            return null;
        }
        
        private void OnCloseCompleted(object state) {
            if ((this.CloseCompleted != null)) {
                System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<EmployeeService>.InvokeAsyncCompletedEventArgs)(state));
                this.CloseCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void CloseAsync() {
            this.CloseAsync(null);
        }
        
        public void CloseAsync(object userState) {
            if ((this.onBeginCloseDelegate == null)) {
                this.onBeginCloseDelegate = new System.ServiceModel.ClientBase<EmployeeService>.BeginOperationDelegate(this.OnBeginClose);
            }
            if ((this.onEndCloseDelegate == null)) {
                this.onEndCloseDelegate = new System.ServiceModel.ClientBase<EmployeeService>.EndOperationDelegate(this.OnEndClose);
            }
            if ((this.onCloseCompletedDelegate == null)) {
                this.onCloseCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCloseCompleted);
            }
            base.InvokeAsync(this.onBeginCloseDelegate, null, this.onEndCloseDelegate, this.onCloseCompletedDelegate, userState);
        }
        
        protected override EmployeeService CreateChannel() {
            return new EmployeeServiceClientChannel(this);
        }
        
        private class EmployeeServiceClientChannel : System.ServiceModel.ClientBase<EmployeeService>.ChannelBase<EmployeeService>, EmployeeService {
            
            public EmployeeServiceClientChannel(System.ServiceModel.ClientBase<EmployeeService> client) : 
                    base(client) {
            }
            
            public System.IAsyncResult BeginDoWork(System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[0];
                System.IAsyncResult _result = base.BeginInvoke("DoWork", _args, callback, asyncState);
                return _result;
            }
            
            public void EndDoWork(System.IAsyncResult result) {
                object[] _args = new object[0];
                base.EndInvoke("DoWork", _args, result);
            }
            
            public System.IAsyncResult BeginGetEmployees(int AccountProjectId, int AccountProjectTaskId, System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[2];
                _args[0] = AccountProjectId;
                _args[1] = AccountProjectTaskId;
                System.IAsyncResult _result = base.BeginInvoke("GetEmployees", _args, callback, asyncState);
                return _result;
            }
            
            public System.Collections.Generic.List<ProjectTaskEmployee> EndGetEmployees(System.IAsyncResult result) {
                object[] _args = new object[0];
                System.Collections.Generic.List<ProjectTaskEmployee> _result = ((System.Collections.Generic.List<ProjectTaskEmployee>)(base.EndInvoke("GetEmployees", _args, result)));
                return _result;
            }
            
            public System.IAsyncResult BeginGetProjectGanttviewEmployees(int AccountProjectTaskId, System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[1];
                _args[0] = AccountProjectTaskId;
                System.IAsyncResult _result = base.BeginInvoke("GetProjectGanttviewEmployees", _args, callback, asyncState);
                return _result;
            }
            
            public System.Collections.Generic.List<ProjectTaskEmployee> EndGetProjectGanttviewEmployees(System.IAsyncResult result) {
                object[] _args = new object[0];
                System.Collections.Generic.List<ProjectTaskEmployee> _result = ((System.Collections.Generic.List<ProjectTaskEmployee>)(base.EndInvoke("GetProjectGanttviewEmployees", _args, result)));
                return _result;
            }
            
            public System.IAsyncResult BeginAddAccountProjectTaskEmployee(int AccountProjectId, int AccountProjectTaskId, int AccountEmployeeId, decimal AllocationUnits, System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[4];
                _args[0] = AccountProjectId;
                _args[1] = AccountProjectTaskId;
                _args[2] = AccountEmployeeId;
                _args[3] = AllocationUnits;
                System.IAsyncResult _result = base.BeginInvoke("AddAccountProjectTaskEmployee", _args, callback, asyncState);
                return _result;
            }
            
            public bool EndAddAccountProjectTaskEmployee(System.IAsyncResult result) {
                object[] _args = new object[0];
                bool _result = ((bool)(base.EndInvoke("AddAccountProjectTaskEmployee", _args, result)));
                return _result;
            }
            
            public System.IAsyncResult BeginDeleteAccountProjectTaskEmployee(int AccountProjectTaskId, int AccountEmployeeId, System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[2];
                _args[0] = AccountProjectTaskId;
                _args[1] = AccountEmployeeId;
                System.IAsyncResult _result = base.BeginInvoke("DeleteAccountProjectTaskEmployee", _args, callback, asyncState);
                return _result;
            }
            
            public object EndDeleteAccountProjectTaskEmployee(System.IAsyncResult result) {
                object[] _args = new object[0];
                object _result = base.EndInvoke("DeleteAccountProjectTaskEmployee", _args, result);
                return _result;
            }
        }
    }
}
