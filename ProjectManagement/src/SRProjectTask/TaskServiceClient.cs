namespace ProjectManagement.SRProjectTask {
    using System.Windows.Threading;
    using System;

    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public class TaskServiceClient : System.ServiceModel.ClientBase<TaskService>, TaskService {
        
        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginDoWorkDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndDoWorkDelegate;
        
        private System.Threading.SendOrPostCallback onDoWorkCompletedDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginGetProjectsDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndGetProjectsDelegate;
        
        private System.Threading.SendOrPostCallback onGetProjectsCompletedDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginGetTasksDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndGetTasksDelegate;
        
        private System.Threading.SendOrPostCallback onGetTasksCompletedDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginUpdateAccountProjectTaskDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndUpdateAccountProjectTaskDelegate;
        
        private System.Threading.SendOrPostCallback onUpdateAccountProjectTaskCompletedDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginAddAccountProjectTaskDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndAddAccountProjectTaskDelegate;
        
        private System.Threading.SendOrPostCallback onAddAccountProjectTaskCompletedDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginDeleteAccountProjectTaskDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndDeleteAccountProjectTaskDelegate;
        
        private System.Threading.SendOrPostCallback onDeleteAccountProjectTaskCompletedDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginSetPermissionForTaskDelegate;
        
        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndSetPermissionForTaskDelegate;
        
        private System.Threading.SendOrPostCallback onSetPermissionForTaskCompletedDelegate;

        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginOpenDelegate;

        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndOpenDelegate;

        private System.Threading.SendOrPostCallback onOpenCompletedDelegate;

        private System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate onBeginCloseDelegate;

        private System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate onEndCloseDelegate;

        private System.Threading.SendOrPostCallback onCloseCompletedDelegate;
        
        public TaskServiceClient() {
        }
        
        public TaskServiceClient(string endpointConfigurationName) : 
                base(endpointConfigurationName) {
        }
        
        public TaskServiceClient(string endpointConfigurationName, string remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public TaskServiceClient(string endpointConfigurationName, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(endpointConfigurationName, remoteAddress) {
        }
        
        public TaskServiceClient(System.ServiceModel.Channels.Binding binding, System.ServiceModel.EndpointAddress remoteAddress) : 
                base(binding, remoteAddress) {
        }
        
        /// <summary>
        /// Gets or sets the cookie container used to store server cookies within the client.
        /// </summary>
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
                    throw new System.InvalidOperationException("Unable to set the CookieContainer. Please make sure the binding contains an " +
                            "HttpCookieContainerBindingElement.");
                }
            }
        }
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> DoWorkCompleted;
        
        public event System.EventHandler<GetProjectsCompletedEventArgs> GetProjectsCompleted;
        
        public event System.EventHandler<GetTasksCompletedEventArgs> GetTasksCompleted;
        
        public event System.EventHandler<UpdateAccountProjectTaskCompletedEventArgs> UpdateAccountProjectTaskCompleted;
        
        public event System.EventHandler<AddAccountProjectTaskCompletedEventArgs> AddAccountProjectTaskCompleted;
        
        public event System.EventHandler<DeleteAccountProjectTaskCompletedEventArgs> DeleteAccountProjectTaskCompleted;
        
        public event System.EventHandler<SetPermissionForTaskCompletedEventArgs> SetPermissionForTaskCompleted;
        
        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> OpenCompleted;

        public event System.EventHandler<System.ComponentModel.AsyncCompletedEventArgs> CloseCompleted;

        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult TaskService.BeginDoWork(System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginDoWork(callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        void TaskService.EndDoWork(System.IAsyncResult result) {
            base.Channel.EndDoWork(result);
        }
        
        private System.IAsyncResult OnBeginDoWork(object[] inValues, System.AsyncCallback callback, object asyncState) {
            return ((TaskService)(this)).BeginDoWork(callback, asyncState);
        }
        
        private object[] OnEndDoWork(System.IAsyncResult result) {
            ((TaskService)(this)).EndDoWork(result);
            return null;
        }
        
        private void OnDoWorkCompleted(object state) {
            if ((this.DoWorkCompleted != null)) {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.DoWorkCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void DoWorkAsync() {
            this.DoWorkAsync(null);
        }
        
        public void DoWorkAsync(object userState) {
            if ((this.onBeginDoWorkDelegate == null)) {
                this.onBeginDoWorkDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginDoWork);
            }
            if ((this.onEndDoWorkDelegate == null)) {
                this.onEndDoWorkDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndDoWork);
            }
            if ((this.onDoWorkCompletedDelegate == null)) {
                this.onDoWorkCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnDoWorkCompleted);
            }
            base.InvokeAsync(this.onBeginDoWorkDelegate, null, this.onEndDoWorkDelegate, this.onDoWorkCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult TaskService.BeginGetProjects(System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetProjects(callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Collections.Generic.List<ProjectTask> TaskService.EndGetProjects(System.IAsyncResult result) {
            return base.Channel.EndGetProjects(result);
        }
        
        private System.IAsyncResult OnBeginGetProjects(object[] inValues, System.AsyncCallback callback, object asyncState) {
            return ((TaskService)(this)).BeginGetProjects(callback, asyncState);
        }
        
        private object[] OnEndGetProjects(System.IAsyncResult result) {
            System.Collections.Generic.List<ProjectTask> retVal = ((TaskService)(this)).EndGetProjects(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetProjectsCompleted(object state) {
            if ((this.GetProjectsCompleted != null)) {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.GetProjectsCompleted(this, new GetProjectsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetProjectsAsync() {
            this.GetProjectsAsync(null);
        }
        
        public void GetProjectsAsync(object userState) {
            if ((this.onBeginGetProjectsDelegate == null)) {
                this.onBeginGetProjectsDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginGetProjects);
            }
            if ((this.onEndGetProjectsDelegate == null)) {
                this.onEndGetProjectsDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndGetProjects);
            }
            if ((this.onGetProjectsCompletedDelegate == null)) {
                this.onGetProjectsCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetProjectsCompleted);
            }
            base.InvokeAsync(this.onBeginGetProjectsDelegate, null, this.onEndGetProjectsDelegate, this.onGetProjectsCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult TaskService.BeginGetTasks(int AccountProjectId, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginGetTasks(AccountProjectId, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Collections.Generic.List<ProjectTask> TaskService.EndGetTasks(System.IAsyncResult result) {
            return base.Channel.EndGetTasks(result);
        }
        
        private System.IAsyncResult OnBeginGetTasks(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int AccountProjectId = ((int)(inValues[0]));
            return ((TaskService)(this)).BeginGetTasks(AccountProjectId, callback, asyncState);
        }
        
        private object[] OnEndGetTasks(System.IAsyncResult result) {
            System.Collections.Generic.List<ProjectTask> retVal = ((TaskService)(this)).EndGetTasks(result);
            return new object[] {
                    retVal};
        }
        
        private void OnGetTasksCompleted(object state) {
            if ((this.GetTasksCompleted != null)) {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.GetTasksCompleted(this, new GetTasksCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void GetTasksAsync(int AccountProjectId) {
            this.GetTasksAsync(AccountProjectId, null);
        }
        
        public void GetTasksAsync(int AccountProjectId, object userState) {
            if ((this.onBeginGetTasksDelegate == null)) {
                this.onBeginGetTasksDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginGetTasks);
            }
            if ((this.onEndGetTasksDelegate == null)) {
                this.onEndGetTasksDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndGetTasks);
            }
            if ((this.onGetTasksCompletedDelegate == null)) {
                this.onGetTasksCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnGetTasksCompleted);
            }
            base.InvokeAsync(this.onBeginGetTasksDelegate, new object[] {
                        AccountProjectId}, this.onEndGetTasksDelegate, this.onGetTasksCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult TaskService.BeginUpdateAccountProjectTask(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, int Original_AccountProjectTaskId, System.DateTime StartDate, bool IsParentTask, double Duration, string Predecessors, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginUpdateAccountProjectTask(AccountProjectId, ParentAccountProjectTaskId, TaskName, TaskDescription, CompletedPercent, DeadlineDate, Original_AccountProjectTaskId, StartDate, IsParentTask, Duration, Predecessors, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        bool TaskService.EndUpdateAccountProjectTask(System.IAsyncResult result) {
            return base.Channel.EndUpdateAccountProjectTask(result);
        }
        
        private System.IAsyncResult OnBeginUpdateAccountProjectTask(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Nullable<int> AccountProjectId = ((System.Nullable<int>)(inValues[0]));
            System.Nullable<int> ParentAccountProjectTaskId = ((System.Nullable<int>)(inValues[1]));
            string TaskName = ((string)(inValues[2]));
            string TaskDescription = ((string)(inValues[3]));
            double CompletedPercent = ((double)(inValues[4]));
            System.DateTime DeadlineDate = ((System.DateTime)(inValues[5]));
            int Original_AccountProjectTaskId = ((int)(inValues[6]));
            System.DateTime StartDate = ((System.DateTime)(inValues[7]));
            bool IsParentTask = ((bool)(inValues[8]));
            double Duration = ((double)(inValues[9]));
            string Predecessors = ((string)(inValues[10]));
            return ((TaskService)(this)).BeginUpdateAccountProjectTask(AccountProjectId, ParentAccountProjectTaskId, TaskName, TaskDescription, CompletedPercent, DeadlineDate, Original_AccountProjectTaskId, StartDate, IsParentTask, Duration, Predecessors, callback, asyncState);
        }
        
        private object[] OnEndUpdateAccountProjectTask(System.IAsyncResult result) {
            bool retVal = ((TaskService)(this)).EndUpdateAccountProjectTask(result);
            return new object[] {
                    retVal};
        }
        
        private void OnUpdateAccountProjectTaskCompleted(object state) {
            if ((this.UpdateAccountProjectTaskCompleted != null)) {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.UpdateAccountProjectTaskCompleted(this, new UpdateAccountProjectTaskCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void UpdateAccountProjectTaskAsync(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, int Original_AccountProjectTaskId, System.DateTime StartDate, bool IsParentTask, double Duration, string Predecessors) {
            this.UpdateAccountProjectTaskAsync(AccountProjectId, ParentAccountProjectTaskId, TaskName, TaskDescription, CompletedPercent, DeadlineDate, Original_AccountProjectTaskId, StartDate, IsParentTask, Duration, Predecessors, null);
        }
        
        public void UpdateAccountProjectTaskAsync(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, int Original_AccountProjectTaskId, System.DateTime StartDate, bool IsParentTask, double Duration, string Predecessors, object userState) {
            if ((this.onBeginUpdateAccountProjectTaskDelegate == null)) {
                this.onBeginUpdateAccountProjectTaskDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginUpdateAccountProjectTask);
            }
            if ((this.onEndUpdateAccountProjectTaskDelegate == null)) {
                this.onEndUpdateAccountProjectTaskDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndUpdateAccountProjectTask);
            }
            if ((this.onUpdateAccountProjectTaskCompletedDelegate == null)) {
                this.onUpdateAccountProjectTaskCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnUpdateAccountProjectTaskCompleted);
            }
            base.InvokeAsync(this.onBeginUpdateAccountProjectTaskDelegate, new object[] {
                        AccountProjectId,
                        ParentAccountProjectTaskId,
                        TaskName,
                        TaskDescription,
                        CompletedPercent,
                        DeadlineDate,
                        Original_AccountProjectTaskId,
                        StartDate,
                        IsParentTask,
                        Duration,
                        Predecessors}, this.onEndUpdateAccountProjectTaskDelegate, this.onUpdateAccountProjectTaskCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult TaskService.BeginAddAccountProjectTask(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, System.DateTime StartDate, double Duration, string Predecessors, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginAddAccountProjectTask(AccountProjectId, ParentAccountProjectTaskId, TaskName, TaskDescription, CompletedPercent, DeadlineDate, StartDate, Duration, Predecessors, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Collections.Generic.List<ProjectTask> TaskService.EndAddAccountProjectTask(System.IAsyncResult result) {
            return base.Channel.EndAddAccountProjectTask(result);
        }
        
        private System.IAsyncResult OnBeginAddAccountProjectTask(object[] inValues, System.AsyncCallback callback, object asyncState) {
            System.Nullable<int> AccountProjectId = ((System.Nullable<int>)(inValues[0]));
            System.Nullable<int> ParentAccountProjectTaskId = ((System.Nullable<int>)(inValues[1]));
            string TaskName = ((string)(inValues[2]));
            string TaskDescription = ((string)(inValues[3]));
            double CompletedPercent = ((double)(inValues[4]));
            System.DateTime DeadlineDate = ((System.DateTime)(inValues[5]));
            System.DateTime StartDate = ((System.DateTime)(inValues[6]));
            double Duration = ((double)(inValues[7]));
            string Predecessors = ((string)(inValues[8]));
            return ((TaskService)(this)).BeginAddAccountProjectTask(AccountProjectId, ParentAccountProjectTaskId, TaskName, TaskDescription, CompletedPercent, DeadlineDate, StartDate, Duration, Predecessors, callback, asyncState);
        }
        
        private object[] OnEndAddAccountProjectTask(System.IAsyncResult result) {
            System.Collections.Generic.List<ProjectTask> retVal = ((TaskService)(this)).EndAddAccountProjectTask(result);
            return new object[] {
                    retVal};
        }
        
        private void OnAddAccountProjectTaskCompleted(object state) {
            if ((this.AddAccountProjectTaskCompleted != null)) {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.AddAccountProjectTaskCompleted(this, new AddAccountProjectTaskCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void AddAccountProjectTaskAsync(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, System.DateTime StartDate, double Duration, string Predecessors) {
            this.AddAccountProjectTaskAsync(AccountProjectId, ParentAccountProjectTaskId, TaskName, TaskDescription, CompletedPercent, DeadlineDate, StartDate, Duration, Predecessors, null);
        }
        
        public void AddAccountProjectTaskAsync(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, System.DateTime StartDate, double Duration, string Predecessors, object userState) {
            if ((this.onBeginAddAccountProjectTaskDelegate == null)) {
                this.onBeginAddAccountProjectTaskDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginAddAccountProjectTask);
            }
            if ((this.onEndAddAccountProjectTaskDelegate == null)) {
                this.onEndAddAccountProjectTaskDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndAddAccountProjectTask);
            }
            if ((this.onAddAccountProjectTaskCompletedDelegate == null)) {
                this.onAddAccountProjectTaskCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnAddAccountProjectTaskCompleted);
            }
            base.InvokeAsync(this.onBeginAddAccountProjectTaskDelegate, new object[] {
                        AccountProjectId,
                        ParentAccountProjectTaskId,
                        TaskName,
                        TaskDescription,
                        CompletedPercent,
                        DeadlineDate,
                        StartDate,
                        Duration,
                        Predecessors}, this.onEndAddAccountProjectTaskDelegate, this.onAddAccountProjectTaskCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult TaskService.BeginDeleteAccountProjectTask(int AccountProjectTaskId, System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginDeleteAccountProjectTask(AccountProjectTaskId, callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        bool TaskService.EndDeleteAccountProjectTask(System.IAsyncResult result) {
            return base.Channel.EndDeleteAccountProjectTask(result);
        }
        
        private System.IAsyncResult OnBeginDeleteAccountProjectTask(object[] inValues, System.AsyncCallback callback, object asyncState) {
            int AccountProjectTaskId = ((int)(inValues[0]));
            return ((TaskService)(this)).BeginDeleteAccountProjectTask(AccountProjectTaskId, callback, asyncState);
        }
        
        private object[] OnEndDeleteAccountProjectTask(System.IAsyncResult result) {
            bool retVal = ((TaskService)(this)).EndDeleteAccountProjectTask(result);
            return new object[] {
                    retVal};
        }
        
        private void OnDeleteAccountProjectTaskCompleted(object state) {
            if ((this.DeleteAccountProjectTaskCompleted != null)) {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.DeleteAccountProjectTaskCompleted(this, new DeleteAccountProjectTaskCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void DeleteAccountProjectTaskAsync(int AccountProjectTaskId) {
            this.DeleteAccountProjectTaskAsync(AccountProjectTaskId, null);
        }
        
        public void DeleteAccountProjectTaskAsync(int AccountProjectTaskId, object userState) {
            if ((this.onBeginDeleteAccountProjectTaskDelegate == null)) {
                this.onBeginDeleteAccountProjectTaskDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginDeleteAccountProjectTask);
            }
            if ((this.onEndDeleteAccountProjectTaskDelegate == null)) {
                this.onEndDeleteAccountProjectTaskDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndDeleteAccountProjectTask);
            }
            if ((this.onDeleteAccountProjectTaskCompletedDelegate == null)) {
                this.onDeleteAccountProjectTaskCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnDeleteAccountProjectTaskCompleted);
            }
            base.InvokeAsync(this.onBeginDeleteAccountProjectTaskDelegate, new object[] {
                        AccountProjectTaskId}, this.onEndDeleteAccountProjectTaskDelegate, this.onDeleteAccountProjectTaskCompletedDelegate, userState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.IAsyncResult TaskService.BeginSetPermissionForTask(System.AsyncCallback callback, object asyncState) {
            return base.Channel.BeginSetPermissionForTask(callback, asyncState);
        }
        
        [System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)]
        System.Collections.Generic.List<ProjectTask> TaskService.EndSetPermissionForTask(System.IAsyncResult result) {
            return base.Channel.EndSetPermissionForTask(result);
        }
        
        private System.IAsyncResult OnBeginSetPermissionForTask(object[] inValues, System.AsyncCallback callback, object asyncState) {
            return ((TaskService)(this)).BeginSetPermissionForTask(callback, asyncState);
        }
        
        private object[] OnEndSetPermissionForTask(System.IAsyncResult result) {
            System.Collections.Generic.List<ProjectTask> retVal = ((TaskService)(this)).EndSetPermissionForTask(result);
            return new object[] {
                    retVal};
        }
        
        private void OnSetPermissionForTaskCompleted(object state) {
            if ((this.SetPermissionForTaskCompleted != null)) {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.SetPermissionForTaskCompleted(this, new SetPermissionForTaskCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState));
            }
        }
        
        public void SetPermissionForTaskAsync() {
            this.SetPermissionForTaskAsync(null);
        }
        
        public void SetPermissionForTaskAsync(object userState) {
            if ((this.onBeginSetPermissionForTaskDelegate == null)) {
                this.onBeginSetPermissionForTaskDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginSetPermissionForTask);
            }
            if ((this.onEndSetPermissionForTaskDelegate == null)) {
                this.onEndSetPermissionForTaskDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndSetPermissionForTask);
            }
            if ((this.onSetPermissionForTaskCompletedDelegate == null)) {
                this.onSetPermissionForTaskCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnSetPermissionForTaskCompleted);
            }
            base.InvokeAsync(this.onBeginSetPermissionForTaskDelegate, null, this.onEndSetPermissionForTaskDelegate, this.onSetPermissionForTaskCompletedDelegate, userState);
        }

        private System.IAsyncResult OnBeginOpen(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            return ((System.ServiceModel.ICommunicationObject)(this)).BeginOpen(callback, asyncState);
        }

        private object[] OnEndOpen(System.IAsyncResult result)
        {
            ((System.ServiceModel.ICommunicationObject)(this)).EndOpen(result);
            return null;
        }

        private void OnOpenCompleted(object state)
        {
            if ((this.OpenCompleted != null))
            {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.OpenCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }

        public void OpenAsync()
        {
            this.OpenAsync(null);
        }

        public void OpenAsync(object userState)
        {
            if ((this.onBeginOpenDelegate == null))
            {
                this.onBeginOpenDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginOpen);
            }
            if ((this.onEndOpenDelegate == null))
            {
                this.onEndOpenDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndOpen);
            }
            if ((this.onOpenCompletedDelegate == null))
            {
                this.onOpenCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnOpenCompleted);
            }
            base.InvokeAsync(this.onBeginOpenDelegate, null, this.onEndOpenDelegate, this.onOpenCompletedDelegate, userState);
        }

        private System.IAsyncResult OnBeginClose(object[] inValues, System.AsyncCallback callback, object asyncState)
        {
            return ((System.ServiceModel.ICommunicationObject)(this)).BeginClose(callback, asyncState);
        }

        private object[] OnEndClose(System.IAsyncResult result)
        {
            ((System.ServiceModel.ICommunicationObject)(this)).EndClose(result);
            return null;
        }

        private void OnCloseCompleted(object state)
        {
            if ((this.CloseCompleted != null))
            {
                System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs e = ((System.ServiceModel.ClientBase<TaskService>.InvokeAsyncCompletedEventArgs)(state));
                this.CloseCompleted(this, new System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState));
            }
        }

        public void CloseAsync()
        {
            this.CloseAsync(null);
        }

        public void CloseAsync(object userState)
        {
            if ((this.onBeginCloseDelegate == null))
            {
                this.onBeginCloseDelegate = new System.ServiceModel.ClientBase<TaskService>.BeginOperationDelegate(this.OnBeginClose);
            }
            if ((this.onEndCloseDelegate == null))
            {
                this.onEndCloseDelegate = new System.ServiceModel.ClientBase<TaskService>.EndOperationDelegate(this.OnEndClose);
            }
            if ((this.onCloseCompletedDelegate == null))
            {
                this.onCloseCompletedDelegate = new System.Threading.SendOrPostCallback(this.OnCloseCompleted);
            }
            base.InvokeAsync(this.onBeginCloseDelegate, null, this.onEndCloseDelegate, this.onCloseCompletedDelegate, userState);
        }
        
        protected override TaskService CreateChannel() {
            return new TaskServiceClientChannel(this);
        }
        
        private class TaskServiceClientChannel : System.ServiceModel.ClientBase<TaskService>.ChannelBase<TaskService>, TaskService {
            
            public TaskServiceClientChannel(System.ServiceModel.ClientBase<TaskService> client) : 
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
            
            public System.IAsyncResult BeginGetProjects(System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[0];
                System.IAsyncResult _result = base.BeginInvoke("GetProjects", _args, callback, asyncState);
                return _result;
            }
            
            public System.Collections.Generic.List<ProjectTask> EndGetProjects(System.IAsyncResult result) {
                object[] _args = new object[0];
                System.Collections.Generic.List<ProjectTask> _result = ((System.Collections.Generic.List<ProjectTask>)(base.EndInvoke("GetProjects", _args, result)));
                return _result;
            }
            
            public System.IAsyncResult BeginGetTasks(int AccountProjectId, System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[1];
                _args[0] = AccountProjectId;
                System.IAsyncResult _result = base.BeginInvoke("GetTasks", _args, callback, asyncState);
                return _result;
            }
            
            public System.Collections.Generic.List<ProjectTask> EndGetTasks(System.IAsyncResult result) {
                object[] _args = new object[0];
                System.Collections.Generic.List<ProjectTask> _result = ((System.Collections.Generic.List<ProjectTask>)(base.EndInvoke("GetTasks", _args, result)));
                return _result;
            }
            
            public System.IAsyncResult BeginUpdateAccountProjectTask(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, int Original_AccountProjectTaskId, System.DateTime StartDate, bool IsParentTask, double Duration, string Predecessors, System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[11];
                _args[0] = AccountProjectId;
                _args[1] = ParentAccountProjectTaskId;
                _args[2] = TaskName;
                _args[3] = TaskDescription;
                _args[4] = CompletedPercent;
                _args[5] = DeadlineDate;
                _args[6] = Original_AccountProjectTaskId;
                _args[7] = StartDate;
                _args[8] = IsParentTask;
                _args[9] = Duration;
                _args[10] = Predecessors;
                System.IAsyncResult _result = base.BeginInvoke("UpdateAccountProjectTask", _args, callback, asyncState);
                return _result;
            }
            
            public bool EndUpdateAccountProjectTask(System.IAsyncResult result) {
                object[] _args = new object[0];
                bool _result = ((bool)(base.EndInvoke("UpdateAccountProjectTask", _args, result)));
                return _result;
            }
            
            public System.IAsyncResult BeginAddAccountProjectTask(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, System.DateTime StartDate, double Duration, string Predecessors, System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[9];
                _args[0] = AccountProjectId;
                _args[1] = ParentAccountProjectTaskId;
                _args[2] = TaskName;
                _args[3] = TaskDescription;
                _args[4] = CompletedPercent;
                _args[5] = DeadlineDate;
                _args[6] = StartDate;
                _args[7] = Duration;
                _args[8] = Predecessors;
                System.IAsyncResult _result = base.BeginInvoke("AddAccountProjectTask", _args, callback, asyncState);
                return _result;
            }
            
            public System.Collections.Generic.List<ProjectTask> EndAddAccountProjectTask(System.IAsyncResult result) {
                object[] _args = new object[0];
                System.Collections.Generic.List<ProjectTask> _result = ((System.Collections.Generic.List<ProjectTask>)(base.EndInvoke("AddAccountProjectTask", _args, result)));
                return _result;
            }
            
            public System.IAsyncResult BeginDeleteAccountProjectTask(int AccountProjectTaskId, System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[1];
                _args[0] = AccountProjectTaskId;
                System.IAsyncResult _result = base.BeginInvoke("DeleteAccountProjectTask", _args, callback, asyncState);
                return _result;
            }
            
            public bool EndDeleteAccountProjectTask(System.IAsyncResult result) {
                object[] _args = new object[0];
                bool _result = ((bool)(base.EndInvoke("DeleteAccountProjectTask", _args, result)));
                return _result;
            }
            
            public System.IAsyncResult BeginSetPermissionForTask(System.AsyncCallback callback, object asyncState) {
                object[] _args = new object[0];
                System.IAsyncResult _result = base.BeginInvoke("SetPermissionForTask", _args, callback, asyncState);
                return _result;
            }
            
            public System.Collections.Generic.List<ProjectTask> EndSetPermissionForTask(System.IAsyncResult result) {
                object[] _args = new object[0];
                System.Collections.Generic.List<ProjectTask> _result = ((System.Collections.Generic.List<ProjectTask>)(base.EndInvoke("SetPermissionForTask", _args, result)));
                return _result;
            }
        }
    }
}
