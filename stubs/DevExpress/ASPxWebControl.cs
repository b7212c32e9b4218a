// A stand-in for the DevExpress ASP.NET controls' ASPxWebControl, not that library: only the one member
// that the program calls (MasterPageEmployeeBase.vb, during a callback).
using System.Web;
using System.Web.UI.WebControls;

namespace DevExpress.Web.ASPxClasses
{
	public abstract class ASPxWebControl : WebControl
	{
		/// <summary>
		/// Redirects the current request to url (app-relative "~/" allowed) and ends it, so the rest of
		/// the page does not run. The response is a plain 302, which a callback's request follows.
		/// </summary>
		public static void RedirectOnCallback(string url)
		{
			HttpContext.Current.Response.Redirect(url, true);
		}
	}
}
