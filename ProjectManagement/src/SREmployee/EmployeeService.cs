namespace ProjectManagement.SREmployee {
    using System;
    
    
    [System.ServiceModel.ServiceContractAttribute(Namespace="", ConfigurationName="SREmployee.EmployeeService")]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")]
    public interface EmployeeService {
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:EmployeeService/DoWork", ReplyAction="urn:EmployeeService/DoWorkResponse")]
        System.IAsyncResult BeginDoWork(System.AsyncCallback callback, object asyncState);
        
        void EndDoWork(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:EmployeeService/GetEmployees", ReplyAction="urn:EmployeeService/GetEmployeesResponse")]
        System.IAsyncResult BeginGetEmployees(int AccountProjectId, int AccountProjectTaskId, System.AsyncCallback callback, object asyncState);
        
        System.Collections.Generic.List<ProjectManagement.ProjectTaskEmployee> EndGetEmployees(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:EmployeeService/GetProjectGanttviewEmployees", ReplyAction="urn:EmployeeService/GetProjectGanttviewEmployeesResponse")]
        System.IAsyncResult BeginGetProjectGanttviewEmployees(int AccountProjectTaskId, System.AsyncCallback callback, object asyncState);
        
        System.Collections.Generic.List<ProjectManagement.ProjectTaskEmployee> EndGetProjectGanttviewEmployees(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:EmployeeService/AddAccountProjectTaskEmployee", ReplyAction="urn:EmployeeService/AddAccountProjectTaskEmployeeResponse")]
        System.IAsyncResult BeginAddAccountProjectTaskEmployee(int AccountProjectId, int AccountProjectTaskId, int AccountEmployeeId, decimal AllocationUnits, System.AsyncCallback callback, object asyncState);
        
        bool EndAddAccountProjectTaskEmployee(System.IAsyncResult result);
        
        [System.ServiceModel.OperationContractAttribute(AsyncPattern=true, Action="urn:EmployeeService/DeleteAccountProjectTaskEmployee", ReplyAction="urn:EmployeeService/DeleteAccountProjectTaskEmployeeResponse")]
        [System.ServiceModel.ServiceKnownTypeAttribute(typeof(ProjectManagement.ProjectTaskEmployee))]
        [System.ServiceModel.ServiceKnownTypeAttribute(typeof(System.Collections.Generic.List<object>))]
        [System.ServiceModel.ServiceKnownTypeAttribute(typeof(System.Collections.Generic.List<ProjectManagement.ProjectTaskEmployee>))]
        System.IAsyncResult BeginDeleteAccountProjectTaskEmployee(int AccountProjectTaskId, int AccountEmployeeId, System.AsyncCallback callback, object asyncState);
        
        object EndDeleteAccountProjectTaskEmployee(System.IAsyncResult result);
    }
}
