// A stand-in for the ASP.NET Chart control (System.Web.UI.DataVisualization.Charting), not that control:
// Mono has no such assembly. It keeps only the members that the program's chart user controls use, binds
// each series' points from DataSourceID (XValueMember / YValueMembers) and renders them as a plain HTML
// table instead of an image: a row per series (name, chart type, legend text) and a row per point
// (X, Y, label; and the point's legend text while a legend is enabled).
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Globalization;
using System.Text.RegularExpressions;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace System.Web.UI.DataVisualization.Charting
{
	public enum SeriesChartType
	{
		Bubble,
		Bar,
		Column,
		Area,
		Pie,
		Doughnut
	}

	[ParseChildren(true), PersistChildren(false)]
	public class Chart : DataBoundControl
	{
		private readonly SeriesCollection series = new SeriesCollection();
		private readonly LegendCollection legends = new LegendCollection();
		private readonly ChartAreaCollection chartAreas = new ChartAreaCollection();

		[PersistenceMode(PersistenceMode.InnerProperty)]
		public SeriesCollection Series { get { return series; } }

		[PersistenceMode(PersistenceMode.InnerProperty)]
		public LegendCollection Legends { get { return legends; } }

		[PersistenceMode(PersistenceMode.InnerProperty)]
		public ChartAreaCollection ChartAreas { get { return chartAreas; } }

		/// <summary>Points are not kept in view state: a postback binds them again.</summary>
		protected override void OnLoad(EventArgs e)
		{
			base.OnLoad(e);
			if (IsBoundUsingDataSourceID) RequiresDataBinding = true;
		}

		protected override void PerformDataBinding(IEnumerable data)
		{
			foreach (Series s in series)
			{
				if (string.IsNullOrEmpty(s.YValueMembers)) continue;
				s.Points.Clear();
				if (data == null) continue;
				string[] yMembers = s.YValueMembers.Split(',');
				foreach (object item in data)
				{
					DataPoint p = new DataPoint();
					if (!string.IsNullOrEmpty(s.XValueMember))
					{
						object x = DataBinder.GetPropertyValue(item, s.XValueMember.Trim());
						if (x is IConvertible && !(x is string) && !(x is DateTime) && !(x is DBNull))
							p.XValue = Convert.ToDouble(x, CultureInfo.InvariantCulture);
						else
							p.AxisLabel = Convert.ToString(x, CultureInfo.CurrentCulture);
					}
					p.YValues = new double[yMembers.Length];
					for (int i = 0; i < yMembers.Length; i++)
					{
						object y = DataBinder.GetPropertyValue(item, yMembers[i].Trim());
						p.YValues[i] = y == null || y is DBNull ? 0 : Convert.ToDouble(y, CultureInfo.InvariantCulture);
					}
					s.Points.Add(p);
				}
			}
		}

		protected override HtmlTextWriterTag TagKey
		{
			get { return HtmlTextWriterTag.Table; }
		}

		protected override void RenderContents(HtmlTextWriter writer)
		{
			bool legend = false;
			foreach (Legend l in legends) legend |= l.Enabled;
			foreach (Series s in series)
			{
				writer.RenderBeginTag(HtmlTextWriterTag.Tr);
				Cell(writer, HtmlTextWriterTag.Th, s.Name);
				Cell(writer, HtmlTextWriterTag.Th, s.ChartType.ToString());
				Cell(writer, HtmlTextWriterTag.Th, s.LegendText);
				writer.RenderEndTag();
				double total = 0;
				foreach (DataPoint p in s.Points) total += p.YValues.Length > 0 ? p.YValues[0] : 0;
				foreach (DataPoint p in s.Points)
				{
					writer.RenderBeginTag(HtmlTextWriterTag.Tr);
					Cell(writer, HtmlTextWriterTag.Td, p.XText);
					Cell(writer, HtmlTextWriterTag.Td, p.YText);
					Cell(writer, HtmlTextWriterTag.Td, p.Expand(s.Label, total));
					if (legend) Cell(writer, HtmlTextWriterTag.Td, p.Expand(string.IsNullOrEmpty(s.LegendText) ? s.Name : s.LegendText, total));
					writer.RenderEndTag();
				}
			}
		}

		private static void Cell(HtmlTextWriter writer, HtmlTextWriterTag tag, string text)
		{
			writer.RenderBeginTag(tag);
			writer.WriteEncodedText(text ?? "");
			writer.RenderEndTag();
		}
	}

	public class Series
	{
		private readonly Dictionary<string, string> customProperties = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
		private readonly DataPointCollection points = new DataPointCollection();

		public Series()
		{
			ChartType = SeriesChartType.Column;
		}

		public string Name { get; set; }

		public SeriesChartType ChartType { get; set; }

		/// <summary>Text of each point's label; #VALX, #VALY and #PERCENT (optionally #PERCENT{format}) are filled in.</summary>
		public string Label { get; set; }

		/// <summary>Text of the legend entry, with the same keywords as Label.</summary>
		public string LegendText { get; set; }

		public string XValueMember { get; set; }

		/// <summary>One member per Y value, comma-separated.</summary>
		public string YValueMembers { get; set; }

		public DataPointCollection Points { get { return points; } }

		/// <summary>A custom property such as "PieLabelStyle"; null when not set.</summary>
		public string this[string name]
		{
			get { string v; return customProperties.TryGetValue(name, out v) ? v : null; }
			set { customProperties[name] = value; }
		}
	}

	public class DataPoint
	{
		private static readonly Regex keyword = new Regex(@"#(VALX|VALY|PERCENT)(\{([^}]*)\})?");

		public DataPoint()
		{
			YValues = new double[1];
		}

		public double XValue { get; set; }

		/// <summary>The X value when it is not a number (text or date).</summary>
		public string AxisLabel { get; set; }

		public double[] YValues { get; set; }

		internal string XText
		{
			get { return string.IsNullOrEmpty(AxisLabel) ? XValue.ToString(CultureInfo.CurrentCulture) : AxisLabel; }
		}

		internal string YText
		{
			get { return string.Join(", ", Array.ConvertAll(YValues, y => y.ToString(CultureInfo.CurrentCulture))); }
		}

		internal string Expand(string text, double total)
		{
			if (string.IsNullOrEmpty(text)) return text;
			double y = YValues.Length > 0 ? YValues[0] : 0;
			return keyword.Replace(text, m =>
			{
				string format = m.Groups[3].Success ? m.Groups[3].Value : null;
				switch (m.Groups[1].Value)
				{
					case "VALX": return XText;
					case "VALY": return y.ToString(format, CultureInfo.CurrentCulture);
					default: return (total == 0 ? 0 : y / total).ToString(format ?? "P2", CultureInfo.CurrentCulture);
				}
			});
		}
	}

	public class Legend
	{
		public Legend()
		{
			Enabled = true;
		}

		public string Name { get; set; }

		public bool Enabled { get; set; }
	}

	public class ChartArea
	{
		public string Name { get; set; }
	}

	public class DataPointCollection : Collection<DataPoint>
	{
	}

	public class SeriesCollection : Collection<Series>
	{
		public Series this[string name] { get { return Named.Find(this, name, s => s.Name); } }
	}

	public class LegendCollection : Collection<Legend>
	{
		public Legend this[string name] { get { return Named.Find(this, name, l => l.Name); } }
	}

	public class ChartAreaCollection : Collection<ChartArea>
	{
		public ChartArea this[string name] { get { return Named.Find(this, name, a => a.Name); } }
	}

	internal static class Named
	{
		internal static T Find<T>(IEnumerable<T> items, string name, Func<T, string> nameOf)
		{
			foreach (T item in items)
				if (nameOf(item) == name) return item;
			throw new ArgumentException("No chart element named '" + name + "'.", "name");
		}
	}
}
