/*
 * Holds one Gantt resource: its id, its display name and the work schedule the control applies to
 * it. The Gantt view fills these from each employee returned by the service.
 */
using RadiantQ.Windows.Controls.Gantt;

namespace ProjectManagement
{
    public class ResourceInfo
    {
        //Resource ID
        int _id;
        //Resource Name
        string name;
        //Resource custom work time + work TimeTable
        WorkTimeSchedule customSchedule;

        public int ResourceID
        {
            get { return _id; }
            set { _id = value; }
        }

        public string ResourceName
        {
            get { return name; }
            set { name = value; }
        }

        public WorkTimeSchedule CustomSchedule
        {
            get { return customSchedule; }
            set { customSchedule = value; }
        }
    }
}
