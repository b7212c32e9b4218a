using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Documents;
using System.Windows.Ink;
using System.Windows.Media.Animation;
using System.ServiceModel;
using System.ComponentModel;
using RadiantQ.Windows.Controls.Gantt;
using ProjectManagement.SRProjectTask;
using ProjectManagement.SREmployee;
using System.Windows.Printing;

namespace ProjectManagement
{
    public partial class ProjectTaskGanttView : UserControl
    {
        TaskServiceClient mService = WCFHelper.CreateService<TaskServiceClient>(WebServiceUtilities.GetTaskServiceURI());
        EmployeeServiceClient employeeService = WCFHelper.CreateService<EmployeeServiceClient>(WebServiceUtilities.GetEmployeeServiceURI());

        public ProjectTaskGanttView()
        {
            InitializeComponent();
            // Disable the chart before any request is sent. It is re-enabled only when the
            // projects arrive, not the employees.
            StartProgressBar();

            System.ServiceModel.EndpointAddress taskServiceAddress = new System.ServiceModel.EndpointAddress(WebServiceUtilities.GetTaskServiceURI());
            System.ServiceModel.EndpointAddress employeeServiceAddress = new System.ServiceModel.EndpointAddress(WebServiceUtilities.GetEmployeeServiceURI());
            // Read once from the checkbox's state when the view is built.
            ganttControl.IsReadOnly = (isReadOnly.IsChecked == true);

            mService.Endpoint.Address = taskServiceAddress;
            employeeService.Endpoint.Address = employeeServiceAddress;
            mService.ChannelFactory.Endpoint.Address = taskServiceAddress;
            employeeService.ChannelFactory.Endpoint.Address = employeeServiceAddress;
            mService.GetProjectsCompleted += new EventHandler<GetProjectsCompletedEventArgs>(mService_GetProjectsCompleted);
            employeeService.GetProjectGanttviewEmployeesCompleted += new EventHandler<GetProjectGanttviewEmployeesCompletedEventArgs>(employeeService_GetProjectGanttviewEmployeesCompleted);

            employeeService.GetProjectGanttviewEmployeesAsync(0);  
             // custom work time of login employee           
            ganttControl.WorkTimeSchedule = CreateCustomScheduleForLoginEmployee();

            ganttControl.TemplateApplied += new System.EventHandler(ganttControl_TemplateApplied);
            mService.GetProjectsAsync(0);
            
        }

        void employeeService_GetProjectGanttviewEmployeesCompleted(object sender, GetProjectGanttviewEmployeesCompletedEventArgs e)
        {
            // On an error or a null result the resource list is left as it was.
            if (e.Error == null && e.Result != null)
            {                
                List<ResourceInfo> list = new List<ResourceInfo>();
              
                foreach (ProjectManagement.SREmployee.ProjectTaskEmployee item in e.Result)
                {                   
                    // Each resource gets its own schedule, so its tasks follow its own days, hours
                    // and holidays.
                    WorkTimeSchedule r_wtschedule = CreateCustomScheduleByEmployee(item.ID, item.WorkingDays, item.HoursPerDay, item.HolidayDays);

                    list.Add(new ResourceInfo() { ResourceID = item.ID,
                        ResourceName = item.Name, 
                        CustomSchedule = r_wtschedule
                    });   
                }                  
                // Assigned once, after every employee has a schedule.
                ganttControl.ResourceItemsSource = list;
            }
        }

        void mService_GetProjectsCompleted(object sender, GetProjectsCompletedEventArgs e)
        {
            List<TaskInfo> list = new List<TaskInfo>();
            if (e.Error == null && e.Result != null)
            foreach (var c in e.Result)
            {
                list.Add(new TaskInfo()
                {
                    ID = c.ID,
                    Name = c.Name,
                    StartTime = c.StartTime,                    
                    Effort = c.Effort,
                    Resources = c.Resources,
                    IndentLevel = c.IndentLevel,
                    ProgressPercent = c.ProgressPercent,                    
                    Description = c.Description,
                    PredecessorIndices = c.Predecessor
                });
            }
           
            ganttControl.ItemsSource = list;             
            // Only the project load ends the busy state, whether or not the employee load has
            // finished.
            StopProgressBar();           
        }

        // custom work time of an employee
        public WorkTimeSchedule CreateCustomScheduleByEmployee(int EmployeeId, List<object> WorkingDays, double HoursPerDay, List<object> HolidayDays)
        {
            // Returns a delegate that gives the work periods for a single date.
            return new WorkTimeSchedule("Custom Schedule", delegate(DateTime date)
            {
                // Holidays are checked first, so a holiday on a working weekday gets no hours.
                // Entries only match if they are DateTime values at midnight, because
                // List<object>.Contains uses Equals.
                if (HolidayDays.Contains(date.Date))
                {
                    return null;
                }
                
                else if (WorkingDays.Contains(date.DayOfWeek.ToString()))
                {
                    TimePeriodCollection periods = new TimePeriodCollection();
                    // Starts at 08:00 and lasts HoursPerDay hours; 8 hours is 08:00 to 16:00.
                    periods.Add(new TimePeriod(date.AddHours(8), TimeSpan.FromHours(HoursPerDay)));
                    return periods;
                 }
                else
                {
                    return null;
                }                   
            });
        }

        public static WorkTimeSchedule CreateCustomScheduleForLoginEmployee()
        {
            // Every day of the week, weekends included, gets the same 8-hour period.
            return new WorkTimeSchedule("8X7", delegate(DateTime date)
            {                               
                TimePeriodCollection periods = new TimePeriodCollection();
                periods.Add(new TimePeriod(date.AddHours(8), TimeSpan.FromHours(8)));
                return periods;              
            });
        }

        // start progress bar
        public void StartProgressBar()
        {
            //designer progress bar
            myProgressbar.Visibility = Visibility.Visible;
            IsWorking = true;           
             ganttControl.IsEnabled = false;
        }

        // stop progress bar
        public void StopProgressBar()
        {
            //designer progress bar
            IsWorking = false;
            myProgressbar.Visibility = Visibility.Collapsed;           
            ganttControl.IsEnabled = true;
        }

        /// <summary>
        /// The busy state is stored in the progress bar's IsIndeterminate, with no separate field.
        /// </summary>
        public bool IsWorking
        {
            get
            {
                return this.myProgressbar.IsIndeterminate;
            }
            set
            {
                this.myProgressbar.IsIndeterminate = value;
            }
        }
    }
}
