// A stand-in for the third-party ControlExtenders.GridView, not that control: a plain GridView under that
// name, for the user controls that declare it (ctlAccountEmployeeProject, ctlProjectExpenseDetail). Its
// events, columns and paging are GridView's own.
namespace ControlExtenders
{
	public class GridView : System.Web.UI.WebControls.GridView
	{
	}
}
