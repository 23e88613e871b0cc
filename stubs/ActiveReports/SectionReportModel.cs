// Stand-in for the ActiveReports section report model (GrapeCity.ActiveReports.SectionReportModel):
// the sections (Detail, PageHeader, PageFooter) and controls (TextBox, Label, Line, PageBreak) that
// the report designers of YKU0000MENU create. Positions and sizes are in inches, as the designers
// write them. SectionReport.Run lays them out; see SectionReport.cs.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;

namespace GrapeCity.ActiveReports.SectionReportModel
{
	public enum SummaryType { None, PageCount }

	/// <summary>With SummaryType.PageCount: All prints the page number, None the page count.</summary>
	public enum SummaryRunning { None, All }

	public class ARControl : ISupportInitialize
	{
		public string Name { get; set; }
		public float Left { get; set; }
		public float Top { get; set; }
		public float Width { get; set; }
		public float Height { get; set; }
		public string DataField { get; set; }
		public bool Visible { get; set; } = true;

		public SizeF Size
		{
			get { return new SizeF(Width, Height); }
			set { Width = value.Width; Height = value.Height; }
		}

		void ISupportInitialize.BeginInit() { }
		void ISupportInitialize.EndInit() { }
	}

	public class TextBox : ARControl
	{
		public string Text { get; set; }
		/// <summary>Set by Run from DataField before the section's Format event; Text is Value in OutputFormat.</summary>
		public object Value { get; set; }
		public string OutputFormat { get; set; }
		public string Style { get; set; }
		public bool ShrinkToFit { get; set; }
		public SummaryType SummaryType { get; set; }
		public SummaryRunning SummaryRunning { get; set; }
	}

	public class Label : ARControl
	{
		public string Text { get; set; }
		public string Style { get; set; }
		public string HyperLink { get; set; }
	}

	public class Line : ARControl
	{
		public float X1 { get; set; }
		public float Y1 { get; set; }
		public float X2 { get; set; }
		public float Y2 { get; set; }
		/// <summary>Pen width in pixels at 96 dpi.</summary>
		public float LineWeight { get; set; } = 1f;
	}

	/// <summary>Ends the page after the section that holds it.</summary>
	public class PageBreak : ARControl { }

	public class ControlCollection : Collection<ARControl>
	{
		public void AddRange(ARControl[] controls)
		{
			foreach (ARControl c in controls) Add(c);
		}
	}

	public abstract class Section
	{
		public string Name { get; set; }
		public float Height { get; set; }
		public bool Visible { get; set; } = true;
		public bool KeepTogether { get; set; }
		public ControlCollection Controls { get; } = new ControlCollection();

		public event EventHandler Format;
		public event EventHandler BeforePrint;
		public event EventHandler AfterPrint;

		internal void OnFormat() { Format?.Invoke(this, EventArgs.Empty); }
		internal void OnBeforePrint() { BeforePrint?.Invoke(this, EventArgs.Empty); }
		internal void OnAfterPrint() { AfterPrint?.Invoke(this, EventArgs.Empty); }
	}

	public class Detail : Section { }
	public class PageHeader : Section { }
	public class PageFooter : Section { }
}
