using System.Drawing.Design;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace C1.Web.C1WebSplitter
{
	#region .: Enums :.

	// **************************************************
	// Enums
	// **************************************************

	///<summary>Enumeration of the resize mode</summary>
	public enum ResizeMode
	{		
		///<summary> Default resize mode </summary>
		Default = 0,
		///<summary> Auto-update resize mode </summary>
		Continuous,
		///<summary> Incremental-update resize mode, you may specify the moving span </summary>
		Incremental
	}

	///<summary>Enumeration of the splitter bar's state</summary>
	internal enum SplitterState
	{
		/// <summary>
		/// Values run 0 to 3, with each hover state directly after its base state, so a state plus
		/// one gives its hover variant, e.g. Collapse (2) + 1 = CollapseHover (3).
		/// </summary>
		Expand = 0,
		ExpandHover,
		Collapse,
		CollapseHover
	}

	///<summary>Enumeration of the built-in skinname for web control</summary>
	public enum SkinName
	{
		///<summary> The customized skin while none of the built-in skin used </summary>
		None = 0,
		///<summary> Default skin consists of normal splitter bar </summary>
		Default,
		///<summary> Thick skin consists of thick style splitter bar </summary>
		Thick,
		///<summary> BlueArrow skin consists of arrow-like splitter bar in blue </summary>
		BlueArrow,
		///<summary> GrayArrow skin consists of arrow-like splitter bar in gray </summary>
		GrayArrow,
		///<summary> Vista skin consists of vista-like splitter bar </summary>
		Vista
	}

	#endregion
}
