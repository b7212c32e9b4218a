namespace ProjectManagement.SRProjectTask {
    using System;
    
    
    [System.ServiceModel.ServiceContractAttribute(Namespace="", ConfigurationName="SRProjectTask.TaskService")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public interface TaskService {
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:TaskService/DoWork", ReplyAction="urn:TaskService/DoWorkResponse")]
        System.IAsyncResult BeginDoWork(System.AsyncCallback callback, object asyncState);
        
        void EndDoWork(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:TaskService/GetProjects", ReplyAction="urn:TaskService/GetProjectsResponse")]
        System.IAsyncResult BeginGetProjects(System.AsyncCallback callback, object asyncState);
        
        System.Collections.Generic.List<ProjectManagement.ProjectTask> EndGetProjects(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:TaskService/GetTasks", ReplyAction="urn:TaskService/GetTasksResponse")]
        System.IAsyncResult BeginGetTasks(int AccountProjectId, System.AsyncCallback callback, object asyncState);
        
        System.Collections.Generic.List<ProjectManagement.ProjectTask> EndGetTasks(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:TaskService/UpdateAccountProjectTask", ReplyAction="urn:TaskService/UpdateAccountProjectTaskResponse")]
        System.IAsyncResult BeginUpdateAccountProjectTask(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, int Original_AccountProjectTaskId, System.DateTime StartDate, bool IsParentTask, double Duration, string Predecessors, System.AsyncCallback callback, object asyncState);
        
        bool EndUpdateAccountProjectTask(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:TaskService/AddAccountProjectTask", ReplyAction="urn:TaskService/AddAccountProjectTaskResponse")]
        System.IAsyncResult BeginAddAccountProjectTask(System.Nullable<int> AccountProjectId, System.Nullable<int> ParentAccountProjectTaskId, string TaskName, string TaskDescription, double CompletedPercent, System.DateTime DeadlineDate, System.DateTime StartDate, double Duration, string Predecessors, System.AsyncCallback callback, object asyncState);
        
        System.Collections.Generic.List<ProjectManagement.ProjectTask> EndAddAccountProjectTask(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:TaskService/DeleteAccountProjectTask", ReplyAction="urn:TaskService/DeleteAccountProjectTaskResponse")]
        System.IAsyncResult BeginDeleteAccountProjectTask(int AccountProjectTaskId, System.AsyncCallback callback, object asyncState);
        
        bool EndDeleteAccountProjectTask(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:TaskService/SetPermissionForTask", ReplyAction="urn:TaskService/SetPermissionForTaskResponse")]
        System.IAsyncResult BeginSetPermissionForTask(System.AsyncCallback callback, object asyncState);
        
        System.Collections.Generic.List<ProjectManagement.ProjectTask> EndSetPermissionForTask(System.IAsyncResult result);
    }
}
