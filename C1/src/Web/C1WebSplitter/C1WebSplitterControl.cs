using System;
using System.ComponentModel;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace C1.Web.C1WebSplitter
{
	///<summary>
	/// Lays out two panels side by side (Orientation Vertical: a vertical bar, Panel1 on the left) or one
	/// above the other (Horizontal: Panel1 on top). Markup holds the two panels as its child controls:
	/// &lt;cc1:C1WebSplitter ID="Spt" runat="server" Orientation="Vertical" SplitterDistance="200"&gt;
	///   &lt;cc1:C1WebPanel ID="Sp" runat="server"&gt;...&lt;/cc1:C1WebPanel&gt;
	///   &lt;cc1:C1WebPanel ID="C1WebSplitter1_Panel2" runat="server"&gt;...&lt;/cc1:C1WebPanel&gt;
	/// &lt;/cc1:C1WebSplitter&gt;
	/// It renders a table of two cells; the bar cannot be dragged.
	///</summary>
	[ParseChildren(false), PersistChildren(true)]
	public class C1WebSplitter : WebControl
	{
		///<summary>Vertical (the default) puts the panels side by side, Horizontal one above the other.</summary>
		[DefaultValue(Orientation.Vertical)]
		public Orientation Orientation
		{
			get { object o = ViewState["Orientation"]; return o == null ? Orientation.Vertical : (Orientation)o; }
			set { ViewState["Orientation"] = value; }
		}

		///<summary>Width (Vertical) or height (Horizontal) of Panel1 in pixels; 0 leaves it to the browser.</summary>
		[DefaultValue(0)]
		public int SplitterDistance
		{
			get { object o = ViewState["SplitterDistance"]; return o == null ? 0 : (int)o; }
			set
			{
				if (value < 0) throw new ArgumentOutOfRangeException("value");
				ViewState["SplitterDistance"] = value;
			}
		}

		///<summary>The top or left panel: the first C1WebPanel in the markup.</summary>
		[Browsable(false)]
		public C1WebPanel Panel1 { get { return GetPanel(0); } }

		///<summary>The bottom or right panel: the second C1WebPanel in the markup.</summary>
		[Browsable(false)]
		public C1WebPanel Panel2 { get { return GetPanel(1); } }

		private C1WebPanel GetPanel(int index)
		{
			foreach (Control c in Controls)
			{
				C1WebPanel panel = c as C1WebPanel;
				if (panel != null && index-- == 0) return panel;
			}
			return null;
		}

		///<summary>Takes the two panels; whitespace between them is dropped, anything else refused.</summary>
		protected override void AddParsedSubObject(object obj)
		{
			if (obj is C1WebPanel)
			{
				if (Panel2 != null) throw new HttpException("C1WebSplitter '" + ID + "' holds two C1WebPanel controls at most.");
				base.AddParsedSubObject(obj);
				return;
			}
			LiteralControl literal = obj as LiteralControl;
			if (literal != null && literal.Text.Trim().Length == 0) return;
			throw new HttpException("C1WebSplitter '" + ID + "' holds only C1WebPanel controls, not " + obj.GetType().Name + ".");
		}

		protected override HtmlTextWriterTag TagKey
		{
			get { return HtmlTextWriterTag.Table; }
		}

		protected override void AddAttributesToRender(HtmlTextWriter writer)
		{
			writer.AddAttribute(HtmlTextWriterAttribute.Cellpadding, "0");
			writer.AddAttribute(HtmlTextWriterAttribute.Cellspacing, "0");
			base.AddAttributesToRender(writer);
		}

		protected override void RenderContents(HtmlTextWriter writer)
		{
			bool sideBySide = Orientation == Orientation.Vertical;
			string size = SplitterDistance > 0 ? SplitterDistance + "px" : null;
			if (sideBySide) writer.RenderBeginTag(HtmlTextWriterTag.Tr);
			RenderCell(writer, Panel1, sideBySide, size);
			RenderCell(writer, Panel2, sideBySide, null);
			if (sideBySide) writer.RenderEndTag();
		}

		private static void RenderCell(HtmlTextWriter writer, C1WebPanel panel, bool sideBySide, string size)
		{
			if (!sideBySide) writer.RenderBeginTag(HtmlTextWriterTag.Tr);
			if (size != null) writer.AddStyleAttribute(sideBySide ? HtmlTextWriterStyle.Width : HtmlTextWriterStyle.Height, size);
			writer.AddStyleAttribute(HtmlTextWriterStyle.VerticalAlign, "top");
			writer.RenderBeginTag(HtmlTextWriterTag.Td);
			if (panel != null) panel.RenderControl(writer);
			writer.RenderEndTag();
			if (!sideBySide) writer.RenderEndTag();
		}
	}

	///<summary>One panel of a C1WebSplitter: a div holding the controls declared inside it.</summary>
	[ParseChildren(false), PersistChildren(true)]
	public class C1WebPanel : WebControl
	{
		public C1WebPanel() : base(HtmlTextWriterTag.Div)
		{
		}
	}
}
